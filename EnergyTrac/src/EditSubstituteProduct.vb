''' <summary>
''' Editing of the substitute products, opened from the setup menus. The left list holds the items
''' that may be sold in place of others, the right list the items the selected one is sold for.
''' Each add and delete is written to the database at once.
''' </summary>
Public Class EditSubstituteProduct
    ''' <summary>
    ''' One DataSet holds the substitute items, the sale items and the item list, each in its own
    ''' table, and every reload refills the matching table.
    ''' </summary>
    Dim dsSubstitute As New DataSet
    ''' <summary>
    ''' A single lookup dialog is reused for every pick and disposed when the screen closes.
    ''' </summary>
    Dim objLookup As New Lookup
    ''' <summary>
    ''' Shared by every call below; each failing call leaves its message here to be thrown.
    ''' </summary>
    Dim strErrMsg As String = ""
    ''' <summary>
    ''' Shared across all instances of this screen; they are opened and closed around each log entry
    ''' by WriteLog.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    Public Shared streamWriter As System.IO.StreamWriter

    ''' <summary>
    ''' Loads the substitute items and the sale items of the focused one.
    ''' </summary>
    Private Sub LoadSubstituteItems()
        Try
            ' The list is filtered by the current driver.
            If objConfiguration.GetSubstituteItems(objConfiguration.DriverID, dsSubstitute, strErrMsg) = False Then Throw New Exception(strErrMsg)
            grdSubstitute.DataSource = dsSubstitute.Tables("tblSubstituteItems")
            ' After the substitute list is rebound, the right-hand list is refreshed for whichever
            ' row now has focus.
            LoadSaleItems()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Substitute Products: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub LoadSaleItems()
        Try
            ' With no focused substitute item, the query is made with an empty item number.
            If objConfiguration.GetSubstituteSaleItems(SelectedItem(grvSubstitute), objConfiguration.DriverID, dsSubstitute, strErrMsg) = False Then Throw New Exception(strErrMsg)
            grdSaleItems.DataSource = dsSubstitute.Tables("tblSaleItems")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Substitute Products: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Function SelectedItem(ByVal grv As DevExpress.XtraGrid.Views.Grid.GridView) As String
        ' Or evaluates both sides; either an empty grid or no focused row gives "".
        If grv.RowCount = 0 Or grv.FocusedRowHandle < 0 Then Return ""
        ' The focused row's item_no, trimmed, which is the key used by every insert and delete.
        Return grv.GetRowCellValue(grv.FocusedRowHandle, "item_no").ToString.Trim
    End Function

    ''' <summary>
    ''' Shows the item list and returns the item chosen, or "" when none was.
    ''' </summary>
    Private Function PickItem() As String
        ' Loads tblItems into the shared DataSet; a failure throws out to the calling button's
        ' handler.
        If objConfiguration.GetItems(objConfiguration.DriverID, "None", objConfiguration.LowestFuelID, dsSubstitute, strErrMsg) = False Then Throw New Exception(strErrMsg)
        objLookup.DisplayMember = "indesc"
        objLookup.ValueMember = "initm"
        objLookup.ColumnCaption = "Item"
        objLookup.FormText = "Item Selection"
        ' Single selection, so the result is one item number.
        objLookup.MultiSelectionMode = False
        objLookup.LookupDataTable = dsSubstitute.Tables("tblItems")
        objLookup.ShowDialog()
        ' The lookup reports its result through the shared ListItemSelected and ListReturnValue,
        ' not through a return value.
        If objConfiguration.ListItemSelected = True Then Return Trim(objConfiguration.ListReturnValue)
        Return ""
    End Function

    Private Sub btnAddItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddItem.ItemClick
        Try
            Dim strItem As String = PickItem()
            If strItem = "" Then Exit Sub
            ' The new item is written to the database first, and the list is then reloaded from
            ' it.
            If objConfiguration.InsertInitialSubstituteItem(strItem, strErrMsg) = False Then Throw New Exception(strErrMsg)
            LoadSubstituteItems()
            ' Refocuses the new item: Select doubles any quote (O'Neil becomes 'O''Neil'), and the
            ' row's position in the table is used as the grid row handle; if Select finds no row,
            ' the (0) throws, which the Catch reports.
            grvSubstitute.FocusedRowHandle = dsSubstitute.Tables("tblSubstituteItems").Rows.IndexOf(dsSubstitute.Tables("tblSubstituteItems").Select("item_no = '" & strItem.Replace("'", "''") & "'")(0))
            LoadSaleItems()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Substitute Products: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnDeleteItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeleteItem.ItemClick
        Try
            Dim strItem As String = SelectedItem(grvSubstitute)
            If strItem = "" Then
                MessageBox.Show("There is no substitute item selected.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Only Yes deletes; No or closing the box leaves the item in place.
            If MessageBox.Show("You have selected " & strItem & " to delete from the substitute items." & vbNewLine & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                If objConfiguration.DeleteSubstituteItem(strItem, strErrMsg) = False Then Throw New Exception(strErrMsg)
                ' The full reload also refreshes the sale items for the row that takes focus after
                ' the delete.
                LoadSubstituteItems()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Substitute Products: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnAddSaleItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddSaleItem.ItemClick
        Try
            Dim strItem As String = SelectedItem(grvSubstitute)
            If strItem = "" Then
                MessageBox.Show("There is no substitute item selected.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim strSaleItem As String = PickItem()
            If strSaleItem = "" Then Exit Sub
            Dim intCount As Integer = 0
            ' intCount receives how many times this pair is already stored.
            If objConfiguration.CheckSubstituteItemSelect(strItem, strSaleItem, intCount, strErrMsg) = False Then Throw New Exception(strErrMsg)
            ' Rejects both a pair that is already stored and an item listed as its own sale item,
            ' using the same message for both cases.
            If intCount > 0 Or strSaleItem = strItem Then
                MessageBox.Show("Item " & strSaleItem & " is already a sale item of " & strItem & ".", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The pair is written at once, and only the right-hand list needs reloading.
            If objConfiguration.InsertSubstituteItem(strItem, strSaleItem, strErrMsg) = False Then Throw New Exception(strErrMsg)
            LoadSaleItems()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Substitute Products: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnDeleteSaleItem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeleteSaleItem.ItemClick
        Try
            Dim strSaleItem As String = SelectedItem(grvSaleItems)
            If strSaleItem = "" Then
                MessageBox.Show("There is no sale item selected.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The pair is removed by the sale item together with the currently focused substitute
            ' item.
            If objConfiguration.DeleteSubstituteSaleItem(strSaleItem, SelectedItem(grvSubstitute), strErrMsg) = False Then Throw New Exception(strErrMsg)
            LoadSaleItems()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Substitute Products: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Bound to both Click and SelectionChanged, so one click may reload the sale items twice.
    ''' </summary>
    Private Sub grvSubstitute_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grvSubstitute.Click, grvSubstitute.SelectionChanged
        LoadSaleItems()
    End Sub

    Private Sub EditSubstituteProduct_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading runs before the captions change, so a load error shows before the shortcut
        ' labels appear.
        LoadSubstituteItems()
        If objConfiguration.ShowShortCutKey = True Then
            btnAddItem.Caption = "F6" & " - " & btnAddItem.Caption
            btnDeleteItem.Caption = "F7" & " - " & btnDeleteItem.Caption
            btnAddSaleItem.Caption = "F8" & " - " & btnAddSaleItem.Caption
            btnDeleteSaleItem.Caption = "F9" & " - " & btnDeleteSaleItem.Caption
            btnClose.Caption = "Esc" & " - " & btnClose.Caption
        End If
    End Sub

    Private Sub EditSubstituteProduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' All shortcuts, Esc included, work only when shortcut keys are turned on, matching the
        ' captions set at load.
        If objConfiguration.ShowShortCutKey = True Then
            If e.KeyCode = Keys.F6 Then btnAddItem.PerformClick()
            If e.KeyCode = Keys.F7 Then btnDeleteItem.PerformClick()
            If e.KeyCode = Keys.F8 Then btnAddSaleItem.PerformClick()
            If e.KeyCode = Keys.F9 Then btnDeleteSaleItem.PerformClick()
            If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
        End If
    End Sub

    Private Sub EditSubstituteProduct_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Releases the shared DataSet and the reused lookup dialog.
        If Not dsSubstitute Is Nothing Then dsSubstitute.Dispose()
        If Not objLookup Is Nothing Then objLookup.Dispose()
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
#Region "Log"
    Sub OpenFile()
        Dim strFileName As String
        Try
            ' The ETLogs folder under the program's folder is created on first use.
            If System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' Slashes in the short date become underscores so the result is a valid file name;
            ' this gives one file per day, in the machine's date format.
            strFileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            ' Append mode creates the file if it is missing and otherwise adds to its end.
            fileStream = New System.IO.FileStream(strFileName, IO.FileMode.Append, IO.FileAccess.Write)
            streamWriter = New System.IO.StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Sub WriteLog(ByVal strComments As String)
        Try
            ' The file is opened and closed around each entry, so it is not held open between
            ' entries.
            Call OpenFile()
            ' Each entry is stamped with the current time and followed by a separator line.
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            Call CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Sub CloseFile()
        Try
            ' The writer is closed first so its buffer is flushed before the stream is closed.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            ' True asks for file and line information, which is only present when debug symbols
            ' are available; otherwise the line reads 0.
            Dim stackTrace As New System.Diagnostics.StackTrace(ex1, True)
            ' The last frame is the outermost method in the exception's trace; an empty trace
            ' makes GetFrame fail, which gives the fallback text.
            Return Convert.ToString(stackTrace.GetFrame(stackTrace.FrameCount - 1).GetFileLineNumber)
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function
#End Region

End Class
