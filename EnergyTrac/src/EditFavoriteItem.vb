' Maintains an ordered list of favorite items in a form: the list is loaded into a DataSet, added
' to, deleted from and reordered only in memory, and written back only when Save is confirmed.
' Load fills tblFavoriteItems and binds the grid. Add fills tblItems, shows the lookup dialog and
' reads its result back through objConfiguration. Move and Delete change table rows found through
' the grid's focused row handle, then rebind through LoadList. UpdateData calls
' DeleteFavoriteItems and then UpdateFavoriteItems once per row, with intSortOrder renumbered 1 to
' n. Errors are shown to the user and appended by WriteLog to a log file named for the day.
Imports RenroRia
Public Class EditFavoriteItem
    Inherits _Base


    ''' <summary>
    ''' The log stream and writer are Shared, so every instance of this form uses the same pair;
    ''' OpenFile replaces them and CloseFile closes them on each WriteLog call.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    Public Shared streamWriter As System.IO.StreamWriter
    ''' <summary>
    ''' Passed to each objConfiguration call and used as the exception message when that call
    ''' returns False.
    ''' </summary>
    Dim strErrMsg As String
    ''' <summary>
    ''' Holds tblFavoriteItems (the editable list), tblFavoriteItemsSchema (an empty copy of its
    ''' columns) and tblItems (the choices for the Add lookup).
    ''' </summary>
    Dim dsEditFavoriteItems As New DataSet
    Dim sbListValues As New System.Text.StringBuilder
    ''' <summary>
    ''' Lookup dialog reused for every Add click and disposed when the form closes.
    ''' </summary>
    Dim objLookup As New Lookup
    ''' <summary>
    ''' Set by the duplicate check in btnAddItem_ItemClick; a row is added only while it stays
    ''' False.
    ''' </summary>
    Dim boolRecordFound As Boolean
    ''' <summary>
    ''' Scratch description shared by MoveSelectedItem, DeleteItem and UpdateData; each of them
    ''' overwrites it before use.
    ''' </summary>
    Dim strItemDesc As String

    ''' <summary>
    ''' Loads the items data into the dataset.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadItems()
        Try
            ' Fills tblItems for the current driver; any failure is reported here and not passed
            ' on, so the Add handler still shows the lookup with whatever tblItems holds.
            If objConfiguration.GetItems(objConfiguration.DriverID, "None", objConfiguration.LowestFuelID, dsEditFavoriteItems, strErrMsg) = False Then Throw New Exception(strErrMsg)
        Catch ex As Exception
            MessageBox.Show("An error has occurred selecting the items data. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Loads favorite items in to the dataset.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadFavoriteItems()
        Try
            ' GetFavoriteItemsEdit must create tblFavoriteItems, since the Clone below reads it by
            ' name and fails otherwise.
            If objConfiguration.GetFavoriteItemsEdit(dsEditFavoriteItems, strErrMsg) = False Then Throw New Exception(strErrMsg)
            Dim dtSchema As New DataTable
            ' Clone copies the columns and constraints but no rows, so the new table starts empty
            ' with the same shape as the list.
            dtSchema = dsEditFavoriteItems.Tables("tblFavoriteItems").Clone
            dtSchema.TableName = "tblFavoriteItemsSchema"
            ' Adding a second table with the same name raises an exception, so this method can run
            ' only once per DataSet; the Load handler is its only caller shown.
            dsEditFavoriteItems.Tables.Add(dtSchema)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Moves selected item up or down the list
    ''' </summary>
    ''' <param name="strDirection"></param>
    ''' <remarks></remarks>
    Private Sub MoveSelectedItem(ByVal strDirection As String)

        Try
            ' An empty grid has no focused row to read, so the method returns before any lookup.
            If grvFavorite.RowCount = 0 Then

                Exit Sub
            End If
            Dim strSelectedItem As String, j As Integer, strItemDescLit, strItemIDLit, strItemDescCopy As String

            ' The focused grid row is matched to a table row by item ID, not by index, so the
            ' search below finds the same item even if row handles and table indexes differ.
            strSelectedItem = grvFavorite.GetRowCellValue(grvFavorite.FocusedRowHandle, "chrItemID").ToString.Trim
            If strDirection = "Up" Then

                ' Finds the table index j of the selected item and keeps its ID and description
                ' for the swap.
                For i As Integer = 0 To dsEditFavoriteItems.Tables("tblFavoriteItems").Rows.Count - 1
                    If Trim(dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(i).Item("chrItemID")) = Trim(strSelectedItem) Then
                        strItemIDLit = dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(i).Item("chrItemID")
                        strItemDesc = dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(i).Item("chrItemDesc")
                        j = i
                        Exit For
                    End If
                Next
                ' Swaps only chrItemID and chrItemDesc with the row above and leaves each row's
                ' intSortOrder where it is, so the item moves by trading content. Example: rows
                ' (A,1),(B,2); moving B up gives (B,1),(A,2).
                strItemDescLit = dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j - 1).Item("chrItemID")
                strItemDescCopy = dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j - 1).Item("chrItemDesc")
                dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j - 1).Item("chrItemID") = strItemIDLit
                dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j - 1).Item("chrItemDesc") = strItemDesc
                dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j).Item("chrItemID") = strItemDescLit
                dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j).Item("chrItemDesc") = strItemDescCopy

            Else

                For i As Integer = 0 To dsEditFavoriteItems.Tables("tblFavoriteItems").Rows.Count - 1
                    If Trim(dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(i).Item("chrItemID")) = Trim(strSelectedItem) Then
                        strItemIDLit = dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(i).Item("chrItemID")
                        strItemDesc = dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(i).Item("chrItemDesc")
                        j = i
                        Exit For
                    End If
                Next
                ' Mirror of the Up branch, swapping with row j+1. The Move Down handler refuses
                ' the last row, so j+1 stays within the table when called from there.
                strItemDescLit = dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j + 1).Item("chrItemID")
                strItemDescCopy = dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j + 1).Item("chrItemDesc")
                dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j + 1).Item("chrItemID") = strItemIDLit
                dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j + 1).Item("chrItemDesc") = strItemDesc
                dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j).Item("chrItemID") = strItemDescLit
                dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(j).Item("chrItemDesc") = strItemDescCopy

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
        ' Runs after both success and a caught error, so the grid is rebound in either case.
        LoadList()
    End Sub

    ''' <summary>
    ''' Deletes item from the list.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteItem()

        Dim strItemID As String
        ' ID and description are read before the Try, so they come from the focused row before any
        ' confirmation is shown.
        strItemID = grvFavorite.GetRowCellValue(grvFavorite.FocusedRowHandle, "chrItemID").ToString.Trim
        strItemDesc = grvFavorite.GetRowCellValue(grvFavorite.FocusedRowHandle, "chrItemDesc").ToString.Trim
        Dim dataView As DataView
        Dim intCounter As Integer
        Try
            If MessageBox.Show("You have selected " & Trim(strItemID) & " " & Trim(strItemDesc) & " to delete from the favorite items list." & vbNewLine & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' The table row is chosen by the grid's focused row handle used as a row index, so
                ' this depends on grid rows and table rows being in the same order.
                dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(grvFavorite.FocusedRowHandle).Delete()
            End If
            ' AcceptChanges runs whether or not the user confirmed; it takes a row marked Deleted
            ' out of Rows and marks the rest unchanged, so counts and indexes below see the
            ' shorter list.
            dsEditFavoriteItems.Tables("tblFavoriteItems").AcceptChanges()

            ' Closes the gap left by a deletion by renumbering intSortOrder 1 to n in sort order.
            ' Example: orders 1,3,4 after deleting 2 become 1,2,3.
            dataView = New DataView
            If dsEditFavoriteItems.Tables.Contains("tblFavoriteItems") Then
                If dsEditFavoriteItems.Tables("tblFavoriteItems").Rows.Count > 0 Then
                    dataView.Table = dsEditFavoriteItems.Tables("tblFavoriteItems")
                    dataView.Sort = "intSortOrder"
                    If dataView.Count > 0 Then
                        For intCounter = 0 To dataView.Count - 1
                            dataView.Item(intCounter)("intSortOrder") = intCounter + 1
                        Next
                    End If
                End If
            End If
            LoadList()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Updates the changes into the database.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateData()
        ' Runs outside the Try, so a failure here goes up to the Save handler's Catch and none of
        ' the rows below are written.
        If objConfiguration.DeleteFavoriteItems(strErrMsg) = False Then Throw New Exception(strErrMsg)
        Dim dataView As New DataView
        Dim strItemID As String
        Dim sortOrder As Integer
        Try
            ' Renumbers intSortOrder 1 to n through a view sorted on it, so gaps or jumps from
            ' earlier edits are closed before saving. Example: 2,5,9 become 1,2,3.
            If dsEditFavoriteItems.Tables.Contains("tblFavoriteItems") Then
                dataView.Table = dsEditFavoriteItems.Tables("tblFavoriteItems")
                dataView.Sort = "intSortOrder"
                If dataView.Count > 0 Then
                    For intCtr As Integer = 0 To dataView.Count - 1
                        dataView.Item(intCtr)("intSortOrder") = intCtr + 1
                    Next
                End If
            End If


            ' Writes one row per view entry in sorted order. The first failing UpdateFavoriteItems
            ' call throws and stops the loop, so rows after it are not written.
            For intCounter As Integer = 0 To dataView.Count - 1
                strItemID = dataView.Item(intCounter)("chrItemID").ToString.Trim
                strItemDesc = dataView.Item(intCounter)("chrItemDesc").ToString
                ' The sort order goes through ToString and CInt, so a DBNull value would fail the
                ' conversion and stop the save at that row.
                sortOrder = CInt(dataView.Item(intCounter)("intSortOrder").ToString)
                If objConfiguration.UpdateFavoriteItems(strItemID, strItemDesc, sortOrder, strErrMsg) = False Then Throw New Exception(strErrMsg)
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Loads items data into Grid.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadList()
        Try
            ' The view is sorted, but the grid is given dataView.Table, the table itself, so the
            ' grid shows the table's rows in the order they are stored.
            Dim dataView As New DataView
            If dsEditFavoriteItems.Tables.Contains("tblFavoriteItems") Then
                dataView.Table = dsEditFavoriteItems.Tables("tblFavoriteItems")
                dataView.Sort = "intSortOrder"
                Me.grdFavorite.DataSource = dataView.Table
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Handles the form closing event.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub EditFavoriteItem_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Disposing here releases the DataSet and the lookup dialog once the form closes;
            ' btnClose reaches this through Me.Close.
            If Not dsEditFavoriteItems Is Nothing Then dsEditFavoriteItems.Dispose()
            If Not objLookup Is Nothing Then objLookup.Dispose()
        Catch ex As Exception
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Handles the key press event to trap for shortcut keys.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub EditFavoriteItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Keys are handled only when shortcuts are enabled, the same flag under which the Load
            ' handler adds key names to the button captions, so captions and keys stay in step.
            If objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.F2 Then
                    ' PerformClick sends each key through the matching button's ItemClick handler,
                    ' so keys and mouse clicks share one code path.
                    btnSave.PerformClick()
                End If

                If e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                End If

                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                If e.KeyCode = Keys.F6 Then
                    btnAddItem.PerformClick()
                End If
                If e.KeyCode = Keys.F7 Then
                    btnDeleteItem.PerformClick()
                End If
                If e.KeyCode = Keys.F3 Then
                    btnMoveUp.PerformClick()
                End If
                If e.KeyCode = Keys.F4 Then
                    btnMoveDown.PerformClick()
                End If
                ' Ctrl+Z is the only combination checked with a modifier; the function keys and
                ' Escape fire whatever modifier is held.
                If e.Control Then
                    If e.KeyCode = Keys.Z Then
                        btnUndo.PerformClick()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Handles the load event.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub EditFavoriteItem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Focused-cell highlighting is turned off so the focused row shows as a whole.
            grvFavorite.OptionsSelection.EnableAppearanceFocusedCell = False
            ' LoadFavoriteItems must come first, because LoadList binds only when tblFavoriteItems
            ' exists.
            LoadFavoriteItems()
            LoadList()
            ' Auto width is turned off before BestFitColumns so columns size to their content
            ' instead of being stretched to fill the grid.
            grvFavorite.OptionsView.ColumnAutoWidth = False
            grvFavorite.BestFitColumns()


            If objConfiguration.ShowShortCutKey = True Then
                ' Each caption gets its key name added in front. Load runs once per form, so the
                ' names are added once.
                btnSave.Caption = "F2" & " - " & btnSave.Caption
                btnUndo.Caption = "Ctrl" & "+" & "Z" & " - " & btnUndo.Caption
                btnClose.Caption = "Esc" & " - " & btnClose.Caption
                btnHelp.Caption = "F1" & " - " & btnHelp.Caption
                btnAddItem.Caption = "F6" & " - " & btnAddItem.Caption
                btnDeleteItem.Caption = "F7" & " - " & btnDeleteItem.Caption
                btnMoveUp.Caption = "F3" & " - " & btnMoveUp.Caption
                btnMoveDown.Caption = "F4" & " - " & btnMoveDown.Caption


            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Handles the move up event.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMoveUp_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMoveUp.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Handle 0 is the top row, which has no row above to swap with, so it is refused
            ' before MoveSelectedItem is called.
            If grvFavorite.RowCount = 0 Then
                MessageBox.Show("There is no valid movable item.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf grvFavorite.FocusedRowHandle = 0 Then
                MessageBox.Show("There is no valid movable item selected. Select another item to move up.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Call MoveSelectedItem("Up")
                ' Focus moves up one with the item so repeated clicks keep moving the same entry.
                grvFavorite.FocusedRowHandle = grvFavorite.FocusedRowHandle - 1
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Handles the Move down event.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMoveDown_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMoveDown.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            If grvFavorite.RowCount = 0 Then
                MessageBox.Show("There is no valid movable item selected.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf grvFavorite.FocusedRowHandle = grvFavorite.RowCount - 1 Then
                MessageBox.Show("There is no valid movable item selected. Select another item to move down.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Call MoveSelectedItem("Down")
                ' Focus moves down one so it stays on the item that was moved.
                grvFavorite.FocusedRowHandle = grvFavorite.FocusedRowHandle + 1
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Handles the add item click event.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAddItem_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddItem.ItemClick
        Dim dt As New DataTable
        Try
            Me.Cursor = Cursors.WaitCursor

            ' tblItems is loaded on each click, so the lookup lists the items as they are at click
            ' time.
            Call LoadItems()
            Dim colCaption As String = "Item"
            ' The lookup shows the "Display-Item Description" column and returns the "initm"
            ' column; the result comes back through objConfiguration.ListItemSelected,
            ' ListReturnValue and ListReturnText.
            objLookup.DisplayMember = "Display-Item Description"
            objLookup.ValueMember = "initm"
            objLookup.ColumnCaption = colCaption
            objLookup.FormText = "Item Selection"
            objLookup.MultiSelectionMode = False
            objLookup.LookupDataTable = dsEditFavoriteItems.Tables("tblItems")
            objLookup.ShowDialog()

            ' Nothing changes when the dialog closes without a selection.
            If objConfiguration.ListItemSelected = True Then
                boolRecordFound = False
                For i As Integer = 0 To dsEditFavoriteItems.Tables("tblFavoriteItems").Rows.Count - 1
                    ' boolRecordFound is a form field. It is cleared before this loop, so an empty
                    ' list leaves it False.
                    If dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(i).Item("chrItemID") = objConfiguration.ListReturnValue Then
                        boolRecordFound = True
                        Exit For
                    Else
                        boolRecordFound = False
                    End If
                Next

                If boolRecordFound = False Then
                    Dim dRow As DataRow
                    Dim sortOrder As Integer
                    dRow = dsEditFavoriteItems.Tables("tblFavoriteItems").NewRow
                    dRow("chrItemID") = objConfiguration.ListReturnValue
                    ' The description is the returned text with the ID's length cut from its
                    ' start, then trimmed. Example: value "1001" and text "1001  Diesel" give
                    ' "Diesel".
                    dRow("chrItemDesc") = objConfiguration.ListReturnText.Substring(objConfiguration.ListReturnValue.Length).Trim
                    If dsEditFavoriteItems.Tables("tblFavoriteItems").Rows.Count > 0 Then
                        ' The new row takes the last table row's intSortOrder plus one. Example:
                        ' last row 4 gives 5; an empty table gives 1.
                        sortOrder = dsEditFavoriteItems.Tables("tblFavoriteItems").Rows(dsEditFavoriteItems.Tables("tblFavoriteItems").Rows.Count - 1).Item("intSortOrder") + 1
                    Else
                        sortOrder = 1
                    End If
                    dRow("intSortOrder") = sortOrder
                    dsEditFavoriteItems.Tables("tblFavoriteItems").Rows.Add(dRow)
                    dRow = Nothing
                End If

                ' Rebinds even when the item was already in the list, so the grid always refreshes
                ' after a selection.
                LoadList()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Handles the save click event.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSave_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Nothing reaches the database unless the user confirms; edits before that exist only
            ' in the DataSet.
            If MessageBox.Show("Is this infomation correct?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                ' Errors that UpdateData raises outside its own Try, such as a failing
                ' DeleteFavoriteItems, are reported by this handler's Catch.
                Call UpdateData()
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Handles the button click event.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDeleteItem_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeleteItem.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ' An empty grid ends the click quietly, because DeleteItem reads the focused row and
            ' needs one to exist.
            If grvFavorite.RowCount = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                Call DeleteItem()
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Handles the close button click event.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Closing raises FormClosing, where the DataSet and the lookup are disposed.
            Me.Close()
        Catch ex As Exception
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows the help file.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens the compiled help file under the application folder at the topic for this
            ' form.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etfavitem.htm")
        Catch ex As Exception
            WriteLog("Edit Favorite Items: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#Region "Logs"

    ''' <summary>
    ''' Opens the log file in append mode
    ''' </summary>
    ''' <remarks></remarks>
    Sub OpenFile()
        Dim strFileName As String
        Try
            ' The log folder is created on first use, so writing a log never depends on it already
            ' existing.
            If System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' One file per day; slashes in the short date are replaced with underscores so the
            ' date can be part of a file name.
            strFileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If System.IO.File.Exists(strFileName) Then
                fileStream = New System.IO.FileStream(strFileName, IO.FileMode.Append, IO.FileAccess.Write)
            Else
                fileStream = New System.IO.FileStream(strFileName, IO.FileMode.Create, IO.FileAccess.Write)
            End If
            ' Opened here and closed in CloseFile, so each WriteLog call opens and closes the file
            ' once.
            streamWriter = New System.IO.StreamWriter(fileStream)

        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the log message
    ''' </summary>
    ''' <param name="strComments"></param>
    ''' <remarks></remarks>
    Sub WriteLog(ByVal strComments As String)
        Try
            ' Opening and closing on every entry means each message is on disk before WriteLog
            ' returns.
            Call OpenFile()
            ' Each entry is a timestamp and the message, followed by a dashed line that separates
            ' it from the next entry.
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            Call CloseFile()
        Catch ex As Exception
            ' A logging failure is only shown to the user, so an error while handling an error
            ' does not propagate.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the streamwriter
    ''' </summary>
    ''' <remarks></remarks>
    Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Returns as text the line number of the last frame in the exception's stack trace, or a fixed
    ''' message when none can be read.
    ''' </summary>
    Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim intLineNumber As Integer
            Dim currentStackFrame As System.Diagnostics.StackFrame
            ' Passing True asks for file and line information; without debug symbols
            ' GetFileLineNumber returns 0, so the result is "0".
            Dim stackTrace As New System.Diagnostics.StackTrace(ex1, True)
            ' The last frame is the outermost method recorded in the trace, the one where the
            ' exception was caught.
            currentStackFrame = stackTrace.GetFrame(stackTrace.FrameCount - 1)
            intLineNumber = currentStackFrame.GetFileLineNumber
            Return Convert.ToString(intLineNumber)
        Catch ex As Exception
            ' A trace with no frames makes GetFrame(-1) return Nothing, and the failed access ends
            ' up here.
            Return "Line Number not found."
        End Try
    End Function

#End Region

End Class
