' Maintains meter product codes for the current driver. Each row pairs an inventory item and a
' meter number with a product code; the rows live in the tblmeterProducts table of dsMeterCode and
' are shown in grvSubstitute. On load the form fills that table through clsInvoice, or, if it is
' empty, takes the user straight into picking a first item and meter. The item, meter and code
' boxes mirror the focused grid row, and leaving the code box pads the code and ResetData copies
' it back into its row. Save commits the box once more and UpdateData sends every row; Delete
' removes a row from the database first and then from the table.
Imports RenroRia
Imports System.IO
Imports System.Diagnostics
Imports System.Runtime.InteropServices

Public Class EditProductCodes
    ''' <summary>
    ''' Shared log handles. WriteLog opens them through OpenFile and releases them through CloseFile
    ''' on every call, so they hold an open file only while one message is being written.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    Dim strDriverId As String
    Dim strSelectType As String
    Dim strLowestFuelID As String
    ''' <summary>
    ''' Holds every table this form works with: tblmeterProducts for the grid, and tblGetItems and
    ''' tblFavoriteItems for the item picker. They are filled by the clsInvoice calls in
    ''' GetProductdetails and LoadItems.
    ''' </summary>
    Dim dsMeterCode As New DataSet
    ''' <summary>
    ''' Passed to each clsInvoice call so the call can report its error text. LoadItems rethrows
    ''' that text; the other callers throw their own message instead.
    ''' </summary>
    Dim strErrmsg As String = " "
    Dim objclsInvoice As New clsInvoice
    ''' <summary>
    ''' One picker instance is kept for the whole form, so the item lookups in GetProductdetails and
    ''' btnAddItem_ItemClick reuse it with the same settings.
    ''' </summary>
    Dim objLookUp As New Lookup
    Dim strSubstituteItem As String = ""
    Dim strSubstituteDesc As String
    Dim strInitialItem As String
    Dim boolCancelled As Boolean
    Dim boolRecordFound As Boolean = False
    ''' <summary>
    ''' Set to 1 by the duplicate scan in btnAddItem_ItemClick when the chosen item and meter
    ''' already have a row. It is put back to 0 after each add, because an empty table skips the
    ''' scan and would otherwise leave an old 1 behind.
    ''' </summary>
    Dim intrecordcount As Integer
    Dim strItemValue As String = ""
    ''' <summary>
    ''' Holds the meter box text as a string. ResetData compares it with the trimmed Meter# value of
    ''' each row as text.
    ''' </summary>
    Dim intmeterNo As String = ""
    ''' <summary>
    ''' The meter chosen in GetMeterNo, as "1", "2" or an empty string. It is copied into the meter
    ''' box and into the Meter# of any new row.
    ''' </summary>
    Dim strMeterNo As String
    ''' <summary>
    ''' A form-level table reused by every GetMeterNo call. Its columns are added only once, and its
    ''' rows are cleared and rebuilt on each call.
    ''' </summary>
    Dim dtMeterNo As New DataTable
    Dim strDescription As String = ""
    ''' <summary>
    ''' Set only at the end of a successful LoadItems. Both callers test it before showing the item
    ''' picker.
    ''' </summary>
    Dim boolItemsLoaded As Boolean = False
    ''' <summary>
    ''' Set by UpdateData when a row fails to save. btnSave_ItemClick reads it to keep the form
    ''' open.
    ''' </summary>
    Dim boolUpdateFailed As Boolean = False
    ''' <summary>
    ''' Asks which meter a new row belongs to, based on the configured meter count. With 0 meters
    ''' the result is an empty string. With 1 or 2 meters a lookup lists "1 - Gasoline" and, for two
    ''' meters, "2 - Distillate", and the choice is left in strMeterNo. Any other count leaves
    ''' strMeterNo as it was.
    ''' </summary>
    Private Sub GetMeterNo()
        Try
            ' An empty meter number here later goes into Meter#, which the grid table types as
            ' Int16.
            If Startup.objConfiguration.NumberOfMeters = 0 Then
                strMeterNo = ""
            ElseIf Startup.objConfiguration.NumberOfMeters = 1 Then
                If Not dtMeterNo.Columns.Contains("MeterNo") Then
                    dtMeterNo.Columns.Add("MeterNo")
                End If
                If Not dtMeterNo.Columns.Contains("Display-Meter Number") Then
                    dtMeterNo.Columns.Add("Display-Meter Number")
                End If
                ' dtMeterNo is created with the form, so this check always passes. The clear
                ' removes rows left from an earlier call so the list is not duplicated.
                If Not IsNothing(dtMeterNo) Then
                    dtMeterNo.Rows.Clear()
                End If
                Dim NewRow As DataRow
                NewRow = dtMeterNo.NewRow
                NewRow("MeterNo") = "1"
                NewRow("Display-Meter Number") = "1 - Gasoline"
                dtMeterNo.Rows.Add(NewRow)

                Dim lookUp As New Lookup
                lookUp.DisplayMember = "Display-Meter Number"
                lookUp.ValueMember = "MeterNo"
                lookUp.ColumnCaption = "Meter Number"
                lookUp.FormText = "Meter Number Selection"
                lookUp.MultiSelectionMode = False
                lookUp.LookupDataTable = dtMeterNo
                ' The dialog is shown again and again until the shared configuration reports a
                ' selection, so the user cannot leave without picking a meter. The choice is read
                ' back from ListItemSelected and ListReturnValue after each close.
                Do
                    lookUp.MultiSelectionMode = False
                    lookUp.ShowDialog()
                    If Startup.objConfiguration.ListItemSelected Then
                        Dim strmeterSelected As String = UCase(Startup.objConfiguration.ListReturnValue)
                        ' With one meter, only "1" is accepted. Any other returned value ends the
                        ' loop and leaves strMeterNo unchanged.
                        If strmeterSelected = "1" Then
                            strMeterNo = "1"
                        End If
                        Exit Do
                    End If
                Loop While True
                If Not lookUp Is Nothing Then
                    lookUp.Dispose()
                End If
            ElseIf Startup.objConfiguration.NumberOfMeters = 2 Then
                If Not dtMeterNo.Columns.Contains("MeterNo") Then
                    dtMeterNo.Columns.Add("MeterNo")
                End If
                If Not dtMeterNo.Columns.Contains("Display-Meter Number") Then
                    dtMeterNo.Columns.Add("Display-Meter Number")
                End If
                If Not IsNothing(dtMeterNo) Then
                    dtMeterNo.Rows.Clear()
                End If
                Dim NewRow As DataRow
                Dim NewRow1 As DataRow
                NewRow = dtMeterNo.NewRow()
                NewRow1 = dtMeterNo.NewRow()
                NewRow("MeterNo") = "1"
                NewRow("Display-Meter Number") = "1 - Gasoline"
                dtMeterNo.Rows.Add(NewRow)

                NewRow1("MeterNo") = "2"
                NewRow1("Display-Meter Number") = "2 - Distillate"
                dtMeterNo.Rows.Add(NewRow1)


                Dim lookUp As New Lookup
                lookUp.DisplayMember = "Display-Meter Number"
                lookUp.ValueMember = "MeterNo"
                lookUp.ColumnCaption = "Meter Number"
                lookUp.FormText = "Meter Number Selection"
                lookUp.MultiSelectionMode = False
                lookUp.LookupDataTable = dtMeterNo
                ' This is the same repeat-until-selected loop as the one-meter branch, now mapping
                ' "1" or "2" to the meter number.
                Do
                    lookUp.MultiSelectionMode = False
                    lookUp.ShowDialog()
                    If Startup.objConfiguration.ListItemSelected Then
                        Dim strmeterSelected As String = UCase(Startup.objConfiguration.ListReturnValue)
                        If strmeterSelected = "1" Then
                            strMeterNo = "1"
                        ElseIf strmeterSelected = "2" Then
                            strMeterNo = "2"
                        End If
                        Exit Do
                    End If
                Loop While True
                If Not lookUp Is Nothing Then
                    lookUp.Dispose()
                End If
            End If
        Catch ex As Exception
            WriteLog("Invoice a Customer Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Builds an empty four-column table with the same column names as the grid rows: item, Int16
    ''' meter, product code and description. It adds the table to dsMeterCode without giving it a
    ''' name, and any error is ignored.
    ''' </summary>
    Private Sub CreateProducttable()
        Try
            Dim dtMeterCode As New DataTable

            dtMeterCode.Columns.Add("Inv_Item", Type.GetType("System.String"))
            dtMeterCode.Columns.Add("Meter#", Type.GetType("System.Int16"))
            dtMeterCode.Columns.Add("Meter_Product_Code", Type.GetType("System.String"))
            dtMeterCode.Columns.Add("indesc", Type.GetType("System.String"))
            dsMeterCode.Tables.Add(dtMeterCode)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Maps the function keys onto the toolbar buttons: Esc closes, F1 is help, F2 saves, F7 adds
    ''' and F3 deletes. The arrow keys load the previous or next grid row into the edit boxes and
    ''' put the cursor in the code box.
    ''' </summary>
    Private Sub EditProductCodes_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                btnClose.PerformClick()
            End If
            If e.KeyCode = Keys.F1 Then
                btnHelp.PerformClick()
            End If
            If e.KeyCode = Keys.F2 Then
                btnSave.PerformClick()
            End If
            If e.KeyCode = Keys.F7 Then
                btnAddItem.PerformClick()
            End If
            If e.KeyCode = Keys.F3 Then
                btnDeleteItem.PerformClick()
            End If
            If e.KeyCode = Keys.Up Then
                ' The target row is worked out before ResetData runs, and ResetData commits the
                ' code box into the row being left. At row 0 there is no row above, so the boxes
                ' keep their values.
                Dim intCurrentRow As Integer = grvSubstitute.FocusedRowHandle - 1
                ResetData()
                If grvSubstitute.FocusedRowHandle = 0 Then
                Else
                    txtProductCode.Text = grvSubstitute.GetRowCellValue(intCurrentRow, "Meter_Product_Code")
                    ' Meter# comes back as a number from the typed column, so it is turned into
                    ' text before being shown.
                    txtPaymentType.Text = grvSubstitute.GetRowCellValue(intCurrentRow, "Meter#").ToString.Trim
                    txtItemNumber.Text = grvSubstitute.GetRowCellValue(intCurrentRow, "Inv_Item")
                End If
                txtProductCode.SelectAll()
                txtProductCode.Focus()
            End If
            If e.KeyCode = Keys.Down Then
                Dim intCurrentRow As Integer = grvSubstitute.FocusedRowHandle + 1
                ' On the last row there is no next row, so the boxes stay as they are.
                If grvSubstitute.FocusedRowHandle = grvSubstitute.RowCount - 1 Then
                Else
                    txtProductCode.Text = grvSubstitute.GetRowCellValue(intCurrentRow, "Meter_Product_Code")
                    txtPaymentType.Text = grvSubstitute.GetRowCellValue(intCurrentRow, "Meter#").ToString.Trim
                    txtItemNumber.Text = grvSubstitute.GetRowCellValue(intCurrentRow, "Inv_Item")
                End If
                If grvSubstitute.FocusedRowHandle = grvSubstitute.RowCount Then
                    txtProductCode.Text = grvSubstitute.GetRowCellValue(grvSubstitute.RowCount, "Meter_Product_Code")
                    txtPaymentType.Text = grvSubstitute.GetRowCellValue(grvSubstitute.RowCount, "Meter#").ToString.Trim
                    txtItemNumber.Text = grvSubstitute.GetRowCellValue(grvSubstitute.RowCount, "Inv_Item")
                End If
                txtProductCode.SelectAll()
                txtProductCode.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' When shortcut display is on, each toolbar caption is prefixed with its key, for example "F2
    ''' - " in front of the save caption. The existing rows are then loaded, and the code box gets
    ''' focus with its text selected so typing replaces it.
    ''' </summary>
    Private Sub EditProductCodes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            If Startup.objConfiguration.ShowShortCutKey Then
                btnClose.Caption = "Esc - " + btnClose.Caption
                btnAddItem.Caption = "F7 - " + btnAddItem.Caption
                btnSave.Caption = "F2 - " + btnSave.Caption
                btnDeleteItem.Caption = "F3 - " + btnDeleteItem.Caption
            End If
            GetProductdetails()
            txtProductCode.SelectAll()
            txtProductCode.Focus()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fills tblmeterProducts for the trimmed driver ID. If rows come back, the grid is bound
    ''' read-only and the boxes show the first row. If the table is empty, the user is told and
    ''' taken through the add flow: pick an item, pick a meter, and add a row with a blank code. Any
    ''' failure shows one message and is logged.
    ''' </summary>
    Private Sub GetProductdetails()
        Try
            ' A false return from the data call becomes an exception, so the Catch below handles
            ' it with a message and a log entry.
            If Not objclsInvoice.GetMeterProductDetails(Trim(Startup.objConfiguration.DriverID), dsMeterCode, strErrmsg) Then
                Throw New Exception("An error has occurred selecting the substitute items data.")
            End If

            If dsMeterCode.Tables("tblmeterProducts").Rows.Count > 0 Then
                grdSubstitute.DataSource = dsMeterCode.Tables("tblmeterProducts")
                ' The grid is never edited in place. Codes change only through the code box, which
                ' ResetData copies into the table.
                grvSubstitute.OptionsBehavior.Editable = False
                txtProductCode.Text = dsMeterCode.Tables("tblmeterProducts").Rows(0).Item("Meter_Product_Code")
                txtPaymentType.Text = dsMeterCode.Tables("tblmeterProducts").Rows(0).Item("Meter#")
                txtItemNumber.Text = dsMeterCode.Tables("tblmeterProducts").Rows(0).Item("Inv_Item")

            Else
                CreateProducttable()
                MessageBox.Show("There is no items found in the list. Please add an item.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                LoadItems()
                If Not boolItemsLoaded Then Exit Sub
                objLookUp.LookupDataTable = dsMeterCode.Tables("tblGetItems")
                objLookUp.DisplayMember = "Display-Item Description"
                objLookUp.ValueMember = "initm"
                objLookUp.FormText = "Load Item Selection"
                objLookUp.ShowDialog()
                If Startup.objConfiguration.ListItemSelected Then
                    txtItemNumber.Text = Startup.objConfiguration.ListReturnValue
                    ' The picker's display text starts with the item number, and this cuts that
                    ' prefix off to keep the description. For example, value "1234" and text "1234
                    ' Diesel" give "Diesel".
                    strDescription = Startup.objConfiguration.ListReturnText.Substring(Startup.objConfiguration.ListReturnValue.Length).Trim
                    GetMeterNo()
                    txtPaymentType.Text = strMeterNo
                    Dim NewRow As DataRow
                    ' The table is empty at this point, so no duplicate check is needed before
                    ' adding the row.
                    NewRow = dsMeterCode.Tables("tblmeterProducts").NewRow

                    NewRow("Inv_Item") = Trim(txtItemNumber.Text)
                    NewRow("indesc") = strDescription
                    NewRow("Meter#") = strMeterNo
                    ' The new row starts with a blank code. ResetData replaces a blank code with
                    ' "01" when the row is committed.
                    NewRow("Meter_Product_Code") = ""
                    dsMeterCode.Tables("tblmeterProducts").Rows.Add(NewRow)
                    grdSubstitute.DataSource = dsMeterCode.Tables("tblmeterProducts")
                    grvSubstitute.OptionsBehavior.Editable = False
                    ' Focus moves to the row just added, the last one, so the boxes and grid point
                    ' at the same row.
                    grvSubstitute.FocusedRowHandle = grvSubstitute.RowCount - 1


                    grdSubstitute.DataSource = dsMeterCode.Tables("tblmeterProducts")
                    grvSubstitute.OptionsBehavior.Editable = False

                End If

            End If

            ' Only the focused row is highlighted, so the focused cell gets no separate highlight.
            grvSubstitute.OptionsSelection.EnableAppearanceFocusedCell = False
        Catch ex As Exception
            MessageBox.Show("There was an error geting product details. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Product Prices: Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Builds the item picker list in tblGetItems: first the driver's full item list, then the
    ''' favorite items placed at the top. boolItemsLoaded becomes True only if this finishes with at
    ''' least one item. A load failure or an empty list leaves it False. The cursor is reset to the
    ''' default in every case.
    ''' </summary>
    Private Sub LoadItems()
        Try
            boolItemsLoaded = False

            strDriverId = Startup.objConfiguration.DriverID
            strLowestFuelID = Startup.objConfiguration.LowestFuelID
            strSelectType = "Nada"
            ' The returned error text is rethrown so it reaches the log through the Catch below.
            If Not objclsInvoice.GetItems(strDriverId, strLowestFuelID, strSelectType, dsMeterCode, strErrmsg) Then Throw New Exception(strErrmsg)
            If Not objclsInvoice.GetFavoriteItemsList(strDriverId, dsMeterCode, strErrmsg) Then Throw New Exception(strErrmsg)

            If dsMeterCode.Tables("tblFavoriteItems").Rows.Count > 0 Then
                ' intInsert never changes, so each favorite is inserted at the top. Each later
                ' favorite therefore lands above the earlier ones, and the favorites end up in
                ' reverse order above the full list.
                Dim intInsert As Integer = 0
                For intFavoriteItems As Integer = 0 To dsMeterCode.Tables("tblFavoriteItems").Rows.Count - 1
                    Dim InsertRow As DataRow
                    InsertRow = dsMeterCode.Tables("tblGetItems").NewRow()
                    dsMeterCode.Tables("tblGetItems").Rows.InsertAt(InsertRow, intInsert)
                    ' Columns are copied by position. Columns 0 to 2 take the favorite's columns 0
                    ' to 2, and column 3 gets the favorite's column 0 again.
                    dsMeterCode.Tables("tblGetItems").Rows(intInsert).Item(0) = dsMeterCode.Tables("tblFavoriteItems").Rows(intFavoriteItems).Item(0)
                    dsMeterCode.Tables("tblGetItems").Rows(intInsert).Item(1) = dsMeterCode.Tables("tblFavoriteItems").Rows(intFavoriteItems).Item(1)
                    dsMeterCode.Tables("tblGetItems").Rows(intInsert).Item(2) = dsMeterCode.Tables("tblFavoriteItems").Rows(intFavoriteItems).Item(2)
                    dsMeterCode.Tables("tblGetItems").Rows(intInsert).Item(3) = dsMeterCode.Tables("tblFavoriteItems").Rows(intFavoriteItems).Item(0)

                    ' Column 4 is the favorite's column 1 with the column 0 text cut from its
                    ' front and trimmed. For example, "1234" and "1234 Diesel" give "Diesel". This
                    ' assumes column 1 starts with column 0, or at least is as long, or Substring
                    ' throws.
                    dsMeterCode.Tables("tblGetItems").Rows(intInsert).Item(4) = dsMeterCode.Tables("tblFavoriteItems").Rows(intFavoriteItems).Item(1).ToString.Substring(dsMeterCode.Tables("tblFavoriteItems").Rows(intFavoriteItems).Item(0).ToString.Length).Trim
                Next
            End If
            If dsMeterCode.Tables("tblGetItems").Rows.Count = 0 Then
                MessageBox.Show("There are no records in the item inventory table. Invoice processing cannot continue. Please contact your central office to be sure the inventory table was included in the last update.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Exit Sub leaves only this method. Both callers check boolItemsLoaded and stop
                ' before showing the item lookup.
                Me.Close()
                Exit Sub
            End If
            boolItemsLoaded = True
        Catch ex As Exception
            MessageBox.Show("There was an error loading items.. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Product Prices: Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Runs on success, on error and on the early exit alike.
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Adds a row for a newly picked item and meter. First the item picker list is reloaded; if
    ''' that fails, the add stops. After an item and a meter are chosen, the table is scanned for a
    ''' row with the same meter and item. A new row with a blank code is appended and focused. If a
    ''' matching row exists, the user is told and the boxes return to the focused row.
    ''' </summary>
    Private Sub btnAddItem_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddItem.ItemClick
        Try
            lblItemNumber.Focus()
            LoadItems()
            If Not boolItemsLoaded Then Exit Sub
            objLookUp.LookupDataTable = dsMeterCode.Tables("tblGetItems")
            objLookUp.DisplayMember = "Display-Item Description"
            objLookUp.ValueMember = "initm"
            objLookUp.FormText = "Load Item Selection"
            ' The picker's choice comes back through the shared configuration, the same way as in
            ' GetMeterNo.
            objLookUp.ShowDialog()
            If Startup.objConfiguration.ListItemSelected Then
                txtItemNumber.Text = Startup.objConfiguration.ListReturnValue
                strDescription = Startup.objConfiguration.ListReturnText.Substring(Startup.objConfiguration.ListReturnValue.Length).Trim
                GetMeterNo()
                txtPaymentType.Text = strMeterNo
                For inti As Integer = 0 To dsMeterCode.Tables("tblmeterProducts").Rows.Count - 1
                    ' Meter# is an Int16 column compared with the box text, so Visual Basic
                    ' converts one side to compare them. The item is compared after trimming. For
                    ' example, an existing row with item "1234" and meter 2, checked against item
                    ' 1234 and meter "2", sets intrecordcount to 1.
                    If dsMeterCode.Tables("tblmeterProducts").Rows(inti).Item("Meter#") = txtPaymentType.Text _
                                       And dsMeterCode.Tables("tblmeterProducts").Rows(inti).Item("Inv_Item").trim = Trim(txtItemNumber.Text) Then
                        intrecordcount = 1
                        Exit For
                    Else
                        intrecordcount = 0
                    End If

                Next
                If intrecordcount = 0 Then


                    Dim NewRow As DataRow
                    NewRow = dsMeterCode.Tables("tblmeterProducts").NewRow
                    NewRow("Inv_Item") = Trim(txtItemNumber.Text)
                    NewRow("indesc") = strDescription
                    NewRow("Meter#") = strMeterNo
                    NewRow("Meter_Product_Code") = ""
                    ' The code box is cleared so it matches the new row's blank code.
                    txtProductCode.Text = ""
                    dsMeterCode.Tables("tblmeterProducts").Rows.Add(NewRow)
                    grdSubstitute.DataSource = dsMeterCode.Tables("tblmeterProducts")
                    grvSubstitute.OptionsBehavior.Editable = False
                    grvSubstitute.FocusedRowHandle = grvSubstitute.RowCount - 1
                Else
                    MessageBox.Show("Item " + Trim(txtItemNumber.Text) + Space(1) + "already has a product defined to meter " + Trim(strMeterNo), "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    intrecordcount = 0
                    ' A negative handle does not point to a data row, so the boxes are left as
                    ' they are.
                    If grvSubstitute.FocusedRowHandle < 0 Then
                        Exit Sub
                    End If
                    txtItemNumber.Text = grvSubstitute.GetRowCellValue(grvSubstitute.FocusedRowHandle, "Inv_Item")
                    txtPaymentType.Text = grvSubstitute.GetRowCellValue(grvSubstitute.FocusedRowHandle, "Meter#")
                    txtProductCode.Text = grvSubstitute.GetRowCellValue(grvSubstitute.FocusedRowHandle, "Meter_Product_Code")
                    txtProductCode.SelectAll()
                    Exit Sub
                End If
            End If
            ' SelectAll is called before and after Focus, so the text is selected whether or not
            ' gaining focus resets the selection.
            txtProductCode.SelectAll()
            txtProductCode.Focus()
            txtProductCode.SelectAll()
            intrecordcount = 0
        Catch ex As Exception
            MessageBox.Show("There was an error while adding new item. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Product Prices: Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then commits the code box and writes every row to the database. The
    ''' form closes only if every write succeeded.
    ''' </summary>
    Private Sub btnSave_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            If MessageBox.Show("Is this information correct?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then Exit Sub

            ' ResetData first copies the code box into its matching row, since focus can still be
            ' in the box when Save is pressed. UpdateData then sends every row. Both catch their
            ' own errors. If a write failed the form stays open.
            ResetData()
            UpdateData()
            If boolUpdateFailed Then Exit Sub
            Me.Close()


        Catch ex As Exception
            MessageBox.Show("There was an error while saving. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Product Prices: Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try
    End Sub

    ''' <summary>
    ''' Copies the code box into each tblmeterProducts row whose trimmed item and meter match the
    ''' item and meter boxes. A blank code becomes "01" in both the row and the box. All matching
    ''' rows are updated, and nothing changes if none match, for example when the boxes are empty.
    ''' </summary>
    Private Sub ResetData()
        Try
            strItemValue = txtItemNumber.Text
            ' The meter box holds text, so the match against Meter# below is a string comparison
            ' after trimming the row value.
            intmeterNo = txtPaymentType.Text
            For intCounter = 0 To dsMeterCode.Tables("tblmeterProducts").Rows.Count - 1
                If Trim(dsMeterCode.Tables("tblmeterProducts").Rows(intCounter).Item("Inv_Item")) = Trim(strItemValue) Then
                    If Trim(dsMeterCode.Tables("tblmeterProducts").Rows(intCounter).Item("Meter#")) = intmeterNo Then
                        If Trim(txtProductCode.Text) = "" Then
                            dsMeterCode.Tables("tblmeterProducts").Rows(intCounter).Item("Meter_Product_Code") = "01"
                            txtProductCode.Text = "01"
                        Else

                            dsMeterCode.Tables("tblmeterProducts").Rows(intCounter).Item("Meter_Product_Code") = Trim(txtProductCode.Text)

                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show("There was an error resetting data. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Product Prices: Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Tab or Enter in the code box moves focus to the grid. Leaving the box this way fires
    ''' txtProductCode_Leave, which pads and commits the code.
    ''' </summary>
    Private Sub txtProductCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtProductCode.KeyDown
        Try
            If e.KeyCode = Keys.Tab Then
                ' The sender's name is checked so that only the code box triggers the move.
                If CType(sender, DevExpress.XtraEditors.TextEdit).Name = "txtProductCode" Then
                    grvSubstitute.Focus()
                End If
            End If
            If e.KeyCode = Keys.Return Then
                If CType(sender, DevExpress.XtraEditors.TextEdit).Name = "txtProductCode" Then
                    grvSubstitute.Focus()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks and normalizes the code when focus leaves the box, then commits it. "0" and "00" are
    ''' refused: the box is cleared, a message is shown and focus returns without committing. A
    ''' single digit 1 to 9 is padded to two digits, so "7" becomes "07". Anything else, such as
    ''' "12" or "A", is kept as typed.
    ''' </summary>
    Private Sub txtProductCode_Leave(sender As Object, e As EventArgs) Handles txtProductCode.Leave
        Try
            ' Turning "0" into "00" lets the single test below reject both.
            If txtProductCode.Text = "0" Then
                txtProductCode.Text = "00"
            End If

            If txtProductCode.Text = "00" Then
                txtProductCode.Text = ""
                MessageBox.Show("Product code is not valid.Please try again", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtProductCode.Focus()
                Exit Sub
            End If
            If txtProductCode.Text = "1" Then
                txtProductCode.Text = "01"
            End If
            If txtProductCode.Text = "2" Then
                txtProductCode.Text = "02"
            End If
            If txtProductCode.Text = "3" Then
                txtProductCode.Text = "03"
            End If
            If txtProductCode.Text = "4" Then
                txtProductCode.Text = "04"
            End If
            If txtProductCode.Text = "5" Then
                txtProductCode.Text = "05"
            End If
            If txtProductCode.Text = "6" Then
                txtProductCode.Text = "06"
            End If
            If txtProductCode.Text = "7" Then
                txtProductCode.Text = "07"
            End If
            If txtProductCode.Text = "8" Then
                txtProductCode.Text = "08"
            End If
            If txtProductCode.Text = "9" Then
                txtProductCode.Text = "09"
            End If
            ' Commits the normalized code into the matching row, then rebinds the read-only grid
            ' so it shows the change.
            ResetData()
            grdSubstitute.DataSource = dsMeterCode.Tables("tblmeterProducts")
            grvSubstitute.OptionsBehavior.Editable = False

        Catch ex As Exception
            WriteLog("Edit Product Prices: Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Sends each tblmeterProducts row to UpdateItemDetails, in table order, as meter, trimmed item
    ''' and trimmed code. The first failure stops the loop, so later rows are not sent, while
    ''' earlier rows have already been written. boolUpdateFailed is then set for btnSave_ItemClick.
    ''' </summary>
    Private Sub UpdateData()
        Try
            ' The flag is cleared first so a failure from an earlier save does not block a later
            ' successful one.
            boolUpdateFailed = False
            For intCounter = 0 To dsMeterCode.Tables("tblmeterProducts").Rows.Count - 1
                If Not objclsInvoice.UpdateItemDetails(dsMeterCode.Tables("tblmeterProducts").Rows(intCounter).Item("Meter#"), Trim(dsMeterCode.Tables("tblmeterProducts").Rows(intCounter).Item("Inv_Item")), Trim(dsMeterCode.Tables("tblmeterProducts").Rows(intCounter).Item("Meter_Product_Code")), strErrmsg) Then
                    Throw New Exception("An error has occurred inserting new item data.")
                End If
            Next
        Catch ex As Exception
            boolUpdateFailed = True
            MessageBox.Show("There was an error updating data. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Edit Product Prices: Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Tab or Enter in the grid sends focus back to the code box with its text selected. Together
    ''' with txtProductCode_KeyDown, this lets the user move back and forth between the grid and the
    ''' code box by keyboard.
    ''' </summary>
    Private Sub grvSubstitute_KeyDown(sender As Object, e As KeyEventArgs) Handles grvSubstitute.KeyDown
        Try
            If e.KeyCode = Keys.Tab Then
                If CType(sender, DevExpress.XtraGrid.Views.Grid.GridView).Name = "grvSubstitute" Then
                    txtProductCode.Focus()
                    txtProductCode.SelectAll()
                End If
            End If
            If e.KeyCode = Keys.Enter Then
                If CType(sender, DevExpress.XtraGrid.Views.Grid.GridView).Name = "grvSubstitute" Then
                    txtProductCode.Focus()
                    txtProductCode.SelectAll()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles both Click and SelectionChanged, so clicking or moving the selection loads the
    ''' focused row's item, meter and code into the edit boxes.
    ''' </summary>
    Private Sub grvSubstitute_Click(sender As Object, e As EventArgs) Handles grvSubstitute.Click, grvSubstitute.SelectionChanged
        Try
            If grvSubstitute.RowCount <= 0 Then
                Exit Sub
            End If
            ' Negative handles do not refer to data rows, so there is nothing to load.
            If grvSubstitute.FocusedRowHandle < 0 Then Exit Sub
            txtItemNumber.Text = grvSubstitute.GetRowCellValue(grvSubstitute.FocusedRowHandle, "Inv_Item")
            txtPaymentType.Text = grvSubstitute.GetRowCellValue(grvSubstitute.FocusedRowHandle, "Meter#")
            txtProductCode.Text = grvSubstitute.GetRowCellValue(grvSubstitute.FocusedRowHandle, "Meter_Product_Code")
            txtProductCode.SelectAll()
        Catch ex As Exception
            WriteLog("Edit Product Prices: Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Opens or creates one log file per day in an ETLogs folder under the startup path, creating
    ''' the folder if needed. The date in the name comes from the short date with each "/" replaced
    ''' by "_", so a date written as d/m/y becomes d_m_y. An existing file is opened for appending,
    ''' so earlier entries are kept. The handles go into the shared fields used by WriteLog and
    ''' CloseFile.
    ''' </summary>
    Public Sub OpenFile()
        Dim fileName As String
        Try

            If Not Directory.Exists(Application.StartupPath + "\ETLogs") Then
                Directory.CreateDirectory(Application.StartupPath + "\ETLogs")
            End If

            fileName = (Application.StartupPath + "\ETLogs\" + "ETLogs-" + Replace(Now.ToShortDateString.Trim, "/", "_") + ".log")

            If File.Exists(fileName) Then
                fileStream = New FileStream(fileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(fileName, FileMode.Create, FileAccess.Write)
            End If

            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            ' If opening fails, the shared writer keeps whatever it held before, so the WriteLine
            ' in WriteLog then throws and its own Catch shows this message again.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub


    ' function to write to log file.
    Public Sub WriteLog(ByVal strComments As String)

        ' Each message is written as a timestamped line followed by a dashed separator line. The
        ' file is opened and closed around each message, so the log is not held open between
        ' errors.
        Try
            OpenFile()

            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")

            CloseFile()

        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    ''' <summary>
    ''' Closing the writer also closes the stream under it. The following FileStream.Close does no
    ''' harm when called a second time.
    ''' </summary>
    Public Sub CloseFile()

        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    ''' <summary>
    ''' Returns, as text, a source line number for the exception from the last frame of its stack
    ''' trace. That frame belongs to the method where the exception was caught. The line is read
    ''' from debug symbols when they are available, and GetFileLineNumber gives 0 when no line
    ''' information exists. Any failure returns a fixed message instead.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String

        Try
            Dim st As New StackTrace(ex1, True)
            Dim sf As StackFrame = st.GetFrame(st.FrameCount - 1)
            Dim line As Integer = sf.GetFileLineNumber()

            Return Convert.ToString(line)

        Catch ex As Exception

            Return "Line Number not found."

        End Try

    End Function


    ''' <summary>
    ''' Esc also comes here through the form's KeyDown. The user must confirm before the form
    ''' closes, and nothing is saved.
    ''' </summary>
    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try

            If MessageBox.Show("The product codes data has not been saved. Please be aware that cancelling the product codes will result in loss of all the data and it will have to be re-entered!" + vbNewLine + "Do you want to cancel?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the focused grid row's item and meter, first from the database and then from
    ''' tblmeterProducts. If the database call fails, the exception skips the local removal, so the
    ''' table still matches the data. The item and meter are read before the Try, so a failure there
    ''' goes to the caller's Catch instead.
    ''' </summary>
    Sub DeleteItem()
        Dim strProductItem As String = grvSubstitute.GetRowCellValue(grvSubstitute.FocusedRowHandle, "Inv_Item")
        Dim intMeterNumber As Integer = grvSubstitute.GetRowCellValue(grvSubstitute.FocusedRowHandle, "Meter#")

        Try
            ' delete the item from db

            If Not objclsInvoice.DeleteItemproductcode(intMeterNumber, strProductItem.Trim, strErrmsg) Then
                Throw New Exception("An error has occurred inserting new item data.")
            End If
            ' delete the item from datatable
            If grvSubstitute.RowCount > 1 Then
                ' With several rows, every row matching the trimmed item and the meter number is
                ' removed. AcceptChanges after each Delete takes the row out of the collection at
                ' once, so the rows below move up. Continue Do then checks the same index again
                ' without skipping the row that moved into it.
                Dim intDeleteRow As Integer = 0
                Dim intDeleteDetailRow As Integer = 0
                Dim dtMeterProducts As New DataTable
                Do Until intDeleteRow = dsMeterCode.Tables("tblmeterProducts").Rows.Count
                    intDeleteDetailRow = 0
                    Do Until intDeleteDetailRow = dsMeterCode.Tables("tblmeterProducts").Rows.Count
                        If Trim(dsMeterCode.Tables("tblmeterProducts").Rows(intDeleteDetailRow).Item("Inv_Item")) = Trim(strProductItem) Then
                            If dsMeterCode.Tables("tblmeterProducts").Rows(intDeleteDetailRow).Item("Meter#") = intMeterNumber Then
                                dsMeterCode.Tables("tblmeterProducts").Rows(intDeleteDetailRow).Delete()
                                ' Accepting the change removes the row for good. A row left in the
                                ' Deleted state would throw when ResetData or UpdateData read its
                                ' items.
                                dsMeterCode.AcceptChanges()
                                intDeleteRow -= 1
                                Continue Do
                            End If
                        End If
                        intDeleteDetailRow += 1
                    Loop
                    intDeleteRow += 1
                Loop
            ElseIf grvSubstitute.RowCount = 1 Then
                ' With exactly one row on screen, that row is the focused one, so it is removed
                ' directly.
                dsMeterCode.Tables("tblmeterProducts").Rows(0).Delete()
                dsMeterCode.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("There was an error deleting an item. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Receive Payment: Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnHelp_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the focused row after confirmation. If the grid is empty, the boxes are cleared and
    ''' the user is told there is nothing to delete. After a delete, the grid is rebound, and the
    ''' boxes are cleared when no rows are left, so they do not show a row that no longer exists.
    ''' </summary>
    Private Sub btnDeleteItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDeleteItem.ItemClick
        Try
            If grvSubstitute.RowCount = 0 Then
                txtProductCode.Text = ""
                txtPaymentType.Text = ""
                txtItemNumber.Text = ""
                MessageBox.Show("There is no item to delete.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If MessageBox.Show("Are you sure you want to delete?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                DeleteItem()
                grdSubstitute.DataSource = dsMeterCode.Tables("tblmeterProducts")
                If grvSubstitute.RowCount = 0 Then
                    txtProductCode.Text = ""
                    txtPaymentType.Text = ""
                    txtItemNumber.Text = ""
                End If
            End If
        Catch ex As Exception
            WriteLog("Edit Product Prices: Error Message:" & ex.Message + "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
End Class
