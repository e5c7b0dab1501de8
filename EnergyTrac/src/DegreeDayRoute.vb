' Runs a degree-day route selection form: the user picks a location, checks routes in a grid,
' enters a degree-day range, a sorting order and a tanks-to-include option, and saves them as
' driver routes through clsBeginDayProcedure. On Shown, the location lookup runs first, then
' GetList loads the route grid; End Route Selection unlocks the range and radio inputs, and Save
' runs Insert, which clears and re-inserts driver routes and reloads the route view data. View
' Route then passes that data to a DegreeDayRouteViewPrint dialog. The option codes intWillCall
' and ChrRouteOrder, the route view tables and blnCancel are shared by these steps, and the order
' of calls decides which toolbar buttons are visible. Every error handler shows the message and
' appends it to a daily log file through WriteLog.
#Region " Imports "
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports RenroRia
Imports System.IO

#End Region

Public Class DegreeDayRoute

    Inherits _Base
    ''' <summary>
    ''' These writer fields are Shared, so every instance of the form uses the same pair; OpenFile
    ''' assigns them and CloseFile closes them on each WriteLog call, so they hold an open file only
    ''' between those two calls.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter

    ''' <summary>
    ''' Holds the result of CheckRoutes, taken in GetList just before the re-select prompt.
    ''' </summary>
    Private blnRoutesExist As Boolean
    Private strErrMsg As String = ""
    ''' <summary>
    ''' Every database call goes through this helper; its methods return False and put the reason in
    ''' strErrMsg, which the callers turn into exceptions.
    ''' </summary>
    Private objBeginDayProcedure As New clsBeginDayProcedure
    ''' <summary>
    ''' Filled by GetRoutesLocations, including its extra "All Locations" row, and bound to the
    ''' location lookup in DegreeDayRoute_Shown.
    ''' </summary>
    Private dtRoutesLocations As DataTable = New DataTable
    ''' <summary>
    ''' Read once, when the form is constructed, and passed unchanged to the route view,
    ''' master-detail and insert calls.
    ''' </summary>
    Private strHostType As String = Startup.objConfiguration.HostType
    ''' <summary>
    ''' Replaced by the GetList cancel path, Insert and GetRouteView; btnViewRoute checks its row
    ''' count before opening the view/print dialog.
    ''' </summary>
    Private dtRouteView As DataTable = New DataTable
    ''' <summary>
    ''' Holds the master-detail set for the view/print dialog; only the GetList cancel path and
    ''' Insert replace it, and GetRouteView does not.
    ''' </summary>
    Private dsRouteViewMasterDetail As DataSet = New DataSet
    ''' <summary>
    ''' True only when the user chooses Cancel at the re-select prompt in GetList;
    ''' DegreeDayRoute_Shown reads it to decide whether End Route Selection or View Route is shown.
    ''' </summary>
    Private blnCancel As Boolean
    Private boolItemSelected As Boolean = False
    ''' <summary>
    ''' Insert sets this False on entry and True only after reaching its route view reload;
    ''' btnSave_ItemClick uses it to decide whether to reset and lock the inputs.
    ''' </summary>
    Private blnInsertDone As Boolean = False

    ''' <summary>
    ''' Disposes the data helper, both route tables, the master-detail set and the shared view/print
    ''' dialog once the form is closing, because they are fields that live as long as the form.
    ''' </summary>
    Private Sub DegreeDayRoute_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not objBeginDayProcedure Is Nothing Then
            objBeginDayProcedure.Dispose()
        End If
        If Not dtRoutesLocations Is Nothing Then
            dtRoutesLocations.Dispose()
        End If
        If Not dtRouteView Is Nothing Then
            dtRouteView.Dispose()
        End If
        If Not dsRouteViewMasterDetail Is Nothing Then
            dsRouteViewMasterDetail.Dispose()
        End If
        If Not objDegreeDayViewPrint Is Nothing Then
            objDegreeDayViewPrint.Dispose()
        End If
    End Sub
    

    ''' <summary>
    ''' Maps keys to toolbar buttons only when ShowShortCutKey is on; DegreeDayRoute_Load adds the
    ''' same key names to the button captions.
    ''' </summary>
    Private Sub DegreeDayRoute_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If Startup.objConfiguration.ShowShortCutKey Then
                If e.KeyCode = Keys.F3 Then btnSave.PerformClick()
                If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
                If e.KeyCode = Keys.F1 Then btnHelp.PerformClick()
                If e.KeyCode = Keys.F2 Then
                    ' When the focused row is the first row (handle 0), F2 checks it before ending
                    ' the selection, so End Route Selection finds at least one checked row; other
                    ' focused rows are not changed here.
                    Dim rowIndex As Integer = GridView1.FocusedRowHandle
                    If rowIndex = 0 Then
                        Me.GridView1.GetDataRow(rowIndex).Item("Select") = True
                    End If
                    btnEndRouteSelection.PerformClick()
                End If
                If e.KeyCode = Keys.F4 Then btnViewRoute.PerformClick()

                ' Ctrl+Z triggers Undo; the Control flag has to be tested along with the key code
                ' because Z alone does nothing.
                If e.Control Then
                    If e.KeyCode = Keys.Z Then btnUndo.PerformClick()
                End If
               
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Prefixes each button caption with the key that DegreeDayRoute_KeyDown maps to it, for
    ''' example a caption "Save" becomes "F3 - Save".
    ''' </summary>
    Private Sub DegreeDayRoute_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Startup.objConfiguration.ShowShortCutKey Then
                btnSave.Caption = "F3 - " + btnSave.Caption
                btnUndo.Caption = "Ctrl+Z - " + btnUndo.Caption
                btnClose.Caption = "Esc - " + btnClose.Caption
                btnHelp.Caption = "F1 - " + btnHelp.Caption
                btnEndRouteSelection.Caption = "F2 - " + btnEndRouteSelection.Caption
                btnViewRoute.Caption = "F4 - " + btnViewRoute.Caption
            End If
            ' Whole rows are selected and the focused cell is not highlighted, so row focus is
            ' what the F2 and Space/Enter handlers act on.
            GridView1.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
            GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
            GridView1.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Loads the location list, appends one wildcard row and stores the table for the lookup; on
    ''' any failure it shows and logs the error and closes the form.
    ''' </summary>
    Private Sub GetRoutesLocations()
        Dim daData As DataSet = New DataSet
        Try
            If Not objBeginDayProcedure.GetRoutesLocations(daData, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If
            If daData.Tables("RoutesLocations").Rows.Count = 0 Then
                Throw New Exception("No Data Found.")
            End If
            ' The new row is filled by column position (0 to 3), so these values depend on the
            ' column order that GetRoutesLocations returns.
            daData.Tables("RoutesLocations").Rows.Add()
            daData.Tables("RoutesLocations").Rows(daData.Tables("RoutesLocations").Rows.Count - 1).Item(3) = "All Locations"
            daData.Tables("RoutesLocations").Rows(daData.Tables("RoutesLocations").Rows.Count - 1).Item(2) = "*"
            daData.Tables("RoutesLocations").Rows(daData.Tables("RoutesLocations").Rows.Count - 1).Item(1) = "*"
            daData.Tables("RoutesLocations").Rows(daData.Tables("RoutesLocations").Rows.Count - 1).Item(0) = "_ All Locations"
            ' DefaultView.Table gives back the same table, not a sorted copy; the sort stays on
            ' the table's DefaultView, which data binding normally reads.
            Dim dv As DataView = daData.Tables("RoutesLocations").DefaultView
            dv.Sort = "Display-Location Name"
            dtRoutesLocations = dv.Table
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Me.Close()
        Finally
            If Not daData Is Nothing Then
                daData.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' ChrRouteOrder is an Integer, so the "1" and "2" assigned to it elsewhere are converted to
    ''' the numbers 1 and 2; both fields are recomputed from the radio groups by GetList, Insert and
    ''' GetRouteView.
    ''' </summary>
    Dim ChrRouteOrder As Integer
    Dim intWillCall As Integer
    ''' <summary>
    ''' Builds the route grid: it derives the option codes, fetches the route list for the
    ''' configured driver ID and list value, adds an unchecked "Select" column, asks whether
    ''' existing routes should be re-selected, then binds and formats the grid.
    ''' </summary>
    Private Sub GetList()

        Dim daData As DataSet = New DataSet
        Dim routeIdOderBy As String
        Try
            ' Tanks-to-include index 0 gives code 1, index 1 gives 2 and any other index gives 3;
            ' sort order index 0 gives 1 and any other index gives 2.
            If radSelectTanksToInclude.SelectedIndex = 0 Then
                intWillCall = 1
            ElseIf radSelectTanksToInclude.SelectedIndex = 1 Then
                intWillCall = 2
            Else
                intWillCall = 3
            End If
            If radSelectRouteSortingOrder.SelectedIndex = 0 Then
                ChrRouteOrder = "1"
            Else
                ChrRouteOrder = "2"
            End If
            ' The view/print dialog receives the same codes, so its output matches the options
            ' used to load the data.
            objDegreeDayViewPrint.willcall = intWillCall
            objDegreeDayViewPrint.RouteOrder = ChrRouteOrder

            routeIdOderBy = Startup.objConfiguration.DriverID
            ' ListReturnValue is "*" when DegreeDayRoute_Shown falls back to all items; otherwise
            ' it is whatever the configuration holds after the lookup.
            Dim routeListReturn As String = Startup.objConfiguration.ListReturnValue
            If Not objBeginDayProcedure.GetRouteList(routeIdOderBy, routeListReturn, daData, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If
            If daData.Tables("RouteList").Rows.Count = 0 Then
                Throw New Exception("No Data Found.")
            End If
            ' Both branches end with a new Boolean "Select" column whose default is False; adding
            ' a column with a default value fills the existing rows with it, so every route starts
            ' unchecked even if the query returned its own "Select" column.
            If Not daData.Tables("RouteList").Columns.Contains("Select") Then
                Dim dmStatus As New DataColumn
                With dmStatus
                    .ColumnName = "Select"
                    .DataType = Type.GetType("System.Boolean")
                    .DefaultValue = False
                End With
                daData.Tables("RouteList").Columns.Add(dmStatus)
            Else
                daData.Tables("RouteList").Columns.Remove("Select")
                Dim sbStatus As New DataColumn
                With sbStatus
                    .ColumnName = "Select"
                    .DataType = Type.GetType("System.Boolean")
                    .DefaultValue = False
                End With
                daData.Tables("RouteList").Columns.Add(sbStatus)
            End If
            ' A count above zero means routes are already stored, so the user must choose between
            ' re-selecting them and keeping them.
            blnRoutesExist = CheckRoutes()
            If blnRoutesExist Then
                blnCancel = MessageBox.Show("Route records already selected. Select Ok to re-select route records. If Cancel is selected, you will NOT be allowed to select any new routes.", "Warning", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Cancel
                ' Cancel keeps the stored routes: inputs are locked, the radio groups are set from
                ' LastRouteOrder and LastTanksToInclude, the codes are derived from the indexes
                ' that leaves selected, and the existing route view is loaded so View Route can
                ' show it.
                If blnCancel Then
                    txtMinimumDegreeDay.Enabled = False
                    txtMaximumDegreeDay.Enabled = False
                    radSelectRouteSortingOrder.Enabled = False
                    radSelectTanksToInclude.Enabled = False
                    radSelectRouteSortingOrder.Text = Startup.objConfiguration.LastRouteOrder
                    radSelectTanksToInclude.Text = Startup.objConfiguration.LastTanksToInclude
                    intWillCall = If(radSelectTanksToInclude.SelectedIndex = 0, 1, If(radSelectTanksToInclude.SelectedIndex = 1, 2, 3))
                    ChrRouteOrder = If(radSelectRouteSortingOrder.SelectedIndex = 0, 1, 2)
                    objDegreeDayViewPrint.willcall = intWillCall
                    objDegreeDayViewPrint.RouteOrder = ChrRouteOrder
                    Dim dsData As DataSet = New DataSet
                    Dim dsDat As DataSet = New DataSet
                    Try

                        If Not objBeginDayProcedure.GetRouteView(intWillCall, strHostType, ChrRouteOrder, dsData, strErrMsg) Then
                            Throw New Exception(strErrMsg)
                        End If
                        If Not objBeginDayProcedure.GetRouteViewMasterDetailGrid(intWillCall, strHostType, ChrRouteOrder, dsDat, strErrMsg) Then
                            Throw New Exception(strErrMsg)
                        End If
                        If dsData.Tables("dsGetRouteView").Rows.Count = 0 Then
                            Throw New Exception("No Data Found.")
                        End If
                        dtRouteView = dsData.Tables("dsGetRouteView")
                        dsRouteViewMasterDetail = dsDat
                    Catch ex As Exception
                        ' A failure in this block closes the form without a message or log entry.
                        ' The matching block in Insert shows and logs the error before closing.
                        Me.Close()
                    Finally
                        If Not dsData Is Nothing Then
                            dsData.Dispose()
                        End If
                    End Try
                    ' With the stored routes kept, ending a selection is hidden and only viewing
                    ' is offered.
                    btnEndRouteSelection.Visibility = BarItemVisibility.Never
                    btnViewRoute.Visibility = BarItemVisibility.Always
                Else
                    blnCancel = False
                End If
            End If
            ' Only the Select, driver ID, driver name and route columns stay visible; each other
            ' column is hidden and read-only, and the final Else gives the caption "Route" to
            ' every such column, not just the route column.
            GridControl1.DataSource = daData.Tables("RouteList")
            For intIndex As Integer = 0 To GridView1.Columns.Count - 1
                If GridView1.Columns(intIndex).FieldName = "Select" Or GridView1.Columns(intIndex).FieldName = "Display-dmdriv" Or GridView1.Columns(intIndex).FieldName = "Display-Names" Or GridView1.Columns(intIndex).FieldName = "Display-dmrtpr" Then
                    GridView1.Columns(intIndex).Visible = True
                Else
                    GridView1.Columns(intIndex).Visible = False
                End If
                If GridView1.Columns(intIndex).FieldName = "Select" Then
                    GridView1.Columns(intIndex).OptionsColumn.AllowEdit = True
                    GridView1.Columns(intIndex).OptionsColumn.ReadOnly = False
                Else
                    If GridView1.Columns(intIndex).FieldName = "Display-dmdriv" Then
                        GridView1.Columns(intIndex).Caption = "Drv-ID"
                    ElseIf GridView1.Columns(intIndex).FieldName = "Display-Names" Then
                        GridView1.Columns(intIndex).Caption = "Drv-Names"
                    Else
                        GridView1.Columns(intIndex).Caption = "Route"
                    End If
                    GridView1.Columns(intIndex).OptionsColumn.AllowEdit = False
                    GridView1.Columns(intIndex).OptionsColumn.ReadOnly = True
                End If
            Next
            ' The Select column is moved to the first position and uses the repoChkSelect check
            ' editor, whose CheckedChanged handler toggles the row value.
            GridView1.Columns("Select").Visible = True
            GridView1.Columns("Select").VisibleIndex = 0
            GridView1.Columns("Select").ColumnEdit = repoChkSelect
            GridView1.Columns("Select").Width = 70
            GridView1.BestFitColumns()
            GridView1.OptionsView.ColumnAutoWidth = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            ' Any failure in building the list closes the form after showing and logging the
            ' error.
            Me.Close()
        Finally
            If Not daData Is Nothing Then
                daData.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Save needs at least one checked row; the count reads each row's "Select" value through its
    ''' DataRow.
    ''' </summary>
    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Me.Cursor = Cursors.WaitCursor
        Dim selectCount As Integer = 0
        Try
            For intIndex As Integer = 0 To GridView1.RowCount - 1
                If Me.GridView1.GetDataRow(intIndex).Item("Select") = True Then
                    selectCount = selectCount + 1
                End If
            Next
            If selectCount <= 0 Then
                MessageBox.Show("You have not selected any routes and can't save at this time. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' These resets run only after Insert has reached the route view load; a validation
            ' message or Cancel leaves the entries as they are.
            Insert()
            If Not blnInsertDone Then Exit Sub
            ' Resets the range to the full 0 to 99999 and locks the inputs until End Route
            ' Selection unlocks them again.
            txtMinimumDegreeDay.Text = "0"
            txtMaximumDegreeDay.Text = "99999"
            txtMinimumDegreeDay.Enabled = False
            txtMaximumDegreeDay.Enabled = False
            radSelectRouteSortingOrder.Enabled = False
            radSelectTanksToInclude.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Saves the selection: it derives the option codes, validates the range, asks for
    ''' confirmation, builds three IN-list filters from the checked rows, clears and re-inserts
    ''' driver routes, then reloads the route view data.
    ''' </summary>
    Private Sub Insert()
        Dim intMaxDegreeDay As Integer
        Dim intMinDegreeDay As Integer
        blnInsertDone = False
       
        Try
            If radSelectTanksToInclude.SelectedIndex = 0 Then
                intWillCall = 1
            ElseIf radSelectTanksToInclude.SelectedIndex = 1 Then
                intWillCall = 2
            Else
                intWillCall = 3
            End If
            If radSelectRouteSortingOrder.SelectedIndex = 0 Then
                ChrRouteOrder = "1"
            Else
                ChrRouteOrder = "2"
            End If
            objDegreeDayViewPrint.willcall = intWillCall
            objDegreeDayViewPrint.RouteOrder = ChrRouteOrder

            ' Each box is checked in the order blank, numeric, then 0 to 99999; every failure
            ' focuses that box and exits with blnInsertDone still False, for example "-5" passes
            ' IsNumeric but fails the range check.
            If txtMinimumDegreeDay.Text Is Nothing Or txtMinimumDegreeDay.Text = "" Then
                MessageBox.Show("The Minimum Degree Day value cannot be blank.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtMinimumDegreeDay.Focus()
                Exit Sub
            End If
            If Not IsNumeric(txtMinimumDegreeDay.Text) Then
                MessageBox.Show("Invalid entry in Minimum Degree Day Range. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtMinimumDegreeDay.Focus()
                Exit Sub
            ElseIf Convert.ToInt32(txtMinimumDegreeDay.Text) < 0 Or Convert.ToInt32(txtMinimumDegreeDay.Text) > 99999 Then
                MessageBox.Show("Invalid entry in Minimum Degree Day Range. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtMinimumDegreeDay.Focus()
                Exit Sub
            End If
            If txtMaximumDegreeDay.Text Is Nothing Or txtMaximumDegreeDay.Text = "" Then
                MessageBox.Show("The Maximun Degree Day value cannot be blank.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtMaximumDegreeDay.Focus()
                Exit Sub
            End If
            If Not IsNumeric(txtMaximumDegreeDay.Text) Then
                MessageBox.Show("Invalid entry in Maximum Degree Day Range. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtMaximumDegreeDay.Focus()
                Exit Sub
            ElseIf Convert.ToInt32(txtMaximumDegreeDay.Text) < 0 Or Convert.ToInt32(txtMaximumDegreeDay.Text) > 99999 Then
                MessageBox.Show("Invalid entry in Maximum Degree Day Range. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtMaximumDegreeDay.Focus()
                Exit Sub
            End If
            intMinDegreeDay = CInt(txtMinimumDegreeDay.Text.Trim)
            intMaxDegreeDay = CInt(txtMaximumDegreeDay.Text.Trim)

            ' The confirmation shows the numeric codes (1 or 2 for sorting, 1 to 3 for tanks), not
            ' the radio captions; Cancel hides View Route and leaves blnInsertDone False.
            If MessageBox.Show("You are saving the data with the following choices. " & vbNewLine & "Degree Day Range: " & txtMinimumDegreeDay.Text & " - " & txtMaximumDegreeDay.Text & vbNewLine & "Route Sorting Order: " & ChrRouteOrder & vbNewLine & "Tanks to Include: " & intWillCall & "." & vbNewLine & "Click either the OK or Cancel button", "Information", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Cancel Then
                Me.txtMinimumDegreeDay.Focus()
                btnViewRoute.Visibility = BarItemVisibility.Never
                Exit Sub
            End If
            ' For each checked row, the first three characters of dmdriv and the parts of rmrte
            ' before and after its first "~" are quoted with single quotes doubled; rows "ABC1"
            ' with "T1~R9" and "XYZ2" with "T2~R4" give "(dmdriv In ('ABC','XYZ'))", " And (dmrtpr
            ' In ('T1','T2'))" and " And (rmrte In ('R9','R4'))".
            Dim strWillCall As String = "(dmdriv In ("
            Dim strTankCode As String = " And (dmrtpr In ("
            Dim strRoute As String = " And (rmrte In ("
            For intIndex As Integer = 0 To GridView1.RowCount - 1
                If Me.GridView1.GetDataRow(intIndex).Item("Select") = True Then
                    strWillCall = strWillCall & "'" & Trim(Mid(GridView1.GetRowCellValue(intIndex, "dmdriv"), 1, 3)).Replace("'", "''") & "'"
                    strTankCode = strTankCode & "'" & Trim(Mid(GridView1.GetRowCellValue(intIndex, "rmrte"), 1, InStr(CStr(GridView1.GetRowCellValue(intIndex, "rmrte")), "~", CompareMethod.Text) - 1)).Replace("'", "''") & "'"
                    strRoute = strRoute & "'" & Trim(Mid(GridView1.GetRowCellValue(intIndex, "rmrte"), InStr(CStr(GridView1.GetRowCellValue(intIndex, "rmrte")), "~", CompareMethod.Text) + 1)).Replace("'", "''") & "'"
                    strWillCall = strWillCall & ","
                    strTankCode = strTankCode & ","
                    strRoute = strRoute & ","
                End If
                ' The closing brackets are added on the last grid row whether or not it is
                ' checked; Save requires a checked row, so each list has at least one value.
                If intIndex = GridView1.RowCount - 1 Then
                    strWillCall = strWillCall & "))"
                    strTankCode = strTankCode & "))"
                    strRoute = strRoute & "))"
                    Exit For
                End If
            Next
            ' Every value is followed by a comma, so the last comma before the closing brackets is
            ' removed here.
            strWillCall = strWillCall.Replace(",))", "))")
            strTankCode = strTankCode.Replace(",))", "))")
            strRoute = strRoute.Replace(",))", "))")

            Try

                ' Existing driver routes are deleted before the insert; if the delete fails, the
                ' method stops without inserting or reloading.
                If Not objBeginDayProcedure.DeleteDriverRoutes(strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
            Catch ex As Exception
                MessageBox.Show("An error has occurred clearing the routes table.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            Try
                ' A failed insert is reported, but the method goes on to reload the route view and
                ' can still set blnInsertDone.
                If Not objBeginDayProcedure.InsertDriverRoutes(strWillCall, strTankCode, strRoute, intMinDegreeDay, intMaxDegreeDay, intWillCall, strHostType, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
            Catch ex As Exception
                MessageBox.Show("An error has occurred inserting data into the routes table. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally

            End Try
            Dim dsData As DataSet = New DataSet
            Dim dsDat As DataSet = New DataSet
            Dim rt As String = ChrRouteOrder.ToString
            Try

                ' The route view and master-detail set are loaded with the same codes used for the
                ' insert, and both are kept for the view/print dialog.
                If Not objBeginDayProcedure.GetRouteView(intWillCall, strHostType, ChrRouteOrder, dsData, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
                If Not objBeginDayProcedure.GetRouteViewMasterDetailGrid(intWillCall, strHostType, ChrRouteOrder, dsDat, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
                If dsData.Tables("dsGetRouteView").Rows.Count = 0 Then
                    Throw New Exception("No Data Found.")
                End If
                dtRouteView = dsData.Tables("dsGetRouteView")
                dsRouteViewMasterDetail = dsDat
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                Me.Close()
            Finally
                If Not dsData Is Nothing Then
                    dsData.Dispose()
                End If
            End Try
            blnInsertDone = True
            btnViewRoute.Visibility = BarItemVisibility.Always
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    'Restores GridControl to the state it was in before btnEndRouteSelection_ItemClick
    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        ' Resets the range to 0 to 99999, locks the inputs, sets both radio groups to their first
        ' option, and rebuilds the grid only when the configuration shows that a location was
        ' chosen in the lookup.
        Me.Cursor = Cursors.WaitCursor
        Try
            txtMinimumDegreeDay.Text = "0"
            txtMaximumDegreeDay.Text = "99999"
            txtMinimumDegreeDay.Enabled = False
            txtMaximumDegreeDay.Enabled = False
            radSelectRouteSortingOrder.Enabled = False
            radSelectTanksToInclude.Enabled = False
            radSelectRouteSortingOrder.SelectedIndex = 0
            radSelectTanksToInclude.SelectedIndex = 0
            If Startup.objConfiguration.ListItemSelected Then

                GetList()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    'Stores values for insert, prompts for saving
    Private Sub btnEndRouteSelection_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEndRouteSelection.ItemClick
        ' Needs at least one checked row; it then unlocks the range and radio inputs and shows
        ' Save, so Insert can only run after this step.
        Dim selectCount As Integer = 0
     
        Try
            Me.Cursor = Cursors.WaitCursor
            For intIndex As Integer = 0 To GridView1.RowCount - 1
                If Me.GridView1.GetDataRow(intIndex).Item("Select") = True Then
                    selectCount = selectCount + 1
                End If
            Next
            If selectCount <= 0 Then
                MessageBox.Show("You have not selected any routes and can't save at this time. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            txtMinimumDegreeDay.Enabled = True
            txtMaximumDegreeDay.Enabled = True
            radSelectRouteSortingOrder.Enabled = True
            radSelectTanksToInclude.Enabled = True
            btnSave.Visibility = BarItemVisibility.Always
            Me.Cursor = Cursors.Default
            txtMinimumDegreeDay.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
 
    ''' <summary>
    ''' Closing raises FormClosing, which disposes the form's data objects and the view/print
    ''' dialog.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Cursor = Cursors.WaitCursor
        Try
            Me.Close()
        Catch ex As Exception
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' One view/print dialog is created with the form and reused: the route view loaders set its
    ''' willcall and RouteOrder, btnViewRoute sets its tables and shows it modally, and FormClosing
    ''' disposes it.
    ''' </summary>
    Dim objDegreeDayViewPrint As New DegreeDayRouteViewPrint
    Private Sub btnViewRoute_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnViewRoute.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ' An empty route view table only gives an information message; otherwise the current
            ' table and master-detail set are handed to the dialog.
            If dtRouteView.Rows.Count < 1 Then
                MessageBox.Show("Degree Day Routes are not Present to View/Print", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else

                objDegreeDayViewPrint.tblGetRouteView = dtRouteView
                objDegreeDayViewPrint.dsGetRouteViewMasterDetail = dsRouteViewMasterDetail
                objDegreeDayViewPrint.ShowDialog()
            End If
        Catch ex As Exception
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This Finally hides End Route Selection and Save whether the dialog opened, was
            ' skipped or failed.
            btnEndRouteSelection.Visibility = BarItemVisibility.Never
            btnSave.Visibility = BarItemVisibility.Never
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the route view table with codes taken from the radio groups; it fetches the
    ''' master-detail set too but keeps only the route view table, and any failure closes the form.
    ''' </summary>
    Private Sub GetRouteView()
        Dim dsData As DataSet = New DataSet
        Dim dsDat As DataSet = New DataSet
        Try
            If radSelectTanksToInclude.SelectedIndex = 0 Then
                intWillCall = 1
            ElseIf radSelectTanksToInclude.SelectedIndex = 1 Then
                intWillCall = 2
            Else
                intWillCall = 3
            End If
            If radSelectRouteSortingOrder.SelectedIndex = 0 Then
                ChrRouteOrder = "1"
            Else
                ChrRouteOrder = "2"
            End If
            objDegreeDayViewPrint.willcall = intWillCall
            objDegreeDayViewPrint.RouteOrder = ChrRouteOrder
            If Not objBeginDayProcedure.GetRouteView(intWillCall, strHostType, ChrRouteOrder, dsData, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If
            If Not objBeginDayProcedure.GetRouteViewMasterDetailGrid(intWillCall, strHostType, ChrRouteOrder, dsDat, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If
            If dsData.Tables("dsGetRouteView").Rows.Count = 0 Then
                Throw New Exception("No Data Found.")
            End If
            dtRouteView = dsData.Tables("dsGetRouteView")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Me.Close()
        Finally
            If Not dsData Is Nothing Then
                dsData.Dispose()
            End If
        End Try
    End Sub
    'Checks if there are any routes selected already.

    Private Function CheckRoutes() As Boolean
        ' Returns True only when GetRouteListCount reports more than zero stored routes; a failed
        ' call is shown and logged here, not thrown, so callers always get a Boolean.
        Dim mySequence As Integer
        Try
            If Not objBeginDayProcedure.GetRouteListCount(mySequence, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
        If mySequence > 0 Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Runs the startup sequence once the form is visible: load locations, show a single-select
    ''' location lookup, hide all three action buttons, then load the grid in one of two ways
    ''' depending on whether a location was chosen.
    ''' </summary>
    Private Sub DegreeDayRoute_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim objLookUp As New Lookup
        Dim strDisplayMember As String
        Dim strValueMember As String
        Dim strColumnCaption As String
        Dim ListReturn As String
        Try
            GridView1.Focus()
            Me.Cursor = Cursors.WaitCursor
            GetRoutesLocations()
            ' If GetRoutesLocations failed, this table is still the empty one created with the
            ' form, so this test goes to the "No location data" branch.
            If dtRoutesLocations.Rows.Count > 0 Then
                strDisplayMember = "Display-Location Name"
                strValueMember = "bp_no"
                strColumnCaption = "Location"
                objLookUp.DisplayMember = strDisplayMember
                objLookUp.ValueMember = strValueMember
                objLookUp.ColumnCaption = strColumnCaption
                objLookUp.FormText = "Location Selection"
                objLookUp.MultiSelectionMode = False
                objLookUp.LookupDataTable = dtRoutesLocations
                objLookUp.ShowDialog()
                btnSave.Visibility = BarItemVisibility.Never
                btnEndRouteSelection.Visibility = BarItemVisibility.Never
                btnViewRoute.Visibility = BarItemVisibility.Never
                ' With no location chosen, the form continues only when routes are already stored,
                ' showing all items ("*"); otherwise it closes.
                If Not Startup.objConfiguration.ListItemSelected Then
                    If CheckRoutes() Then
                        MessageBox.Show("You have not selected a location. All items will be displayed.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        Me.Close()
                        Exit Sub
                    End If
                    ListReturn = "*"
                    ' The "*" is written to the shared configuration, where GetList reads it as
                    ' the list value for GetRouteList.
                    Startup.objConfiguration.ListReturnValue = ListReturn
                    GetList()
                    ' This path also reloads the route view, so View Route has data even when the
                    ' user re-selects instead of cancelling.
                    GetRouteView()
                    If blnCancel Then
                        btnEndRouteSelection.Visibility = BarItemVisibility.Never
                        btnViewRoute.Visibility = BarItemVisibility.Always
                    Else
                        btnEndRouteSelection.Visibility = BarItemVisibility.Always
                        btnViewRoute.Visibility = BarItemVisibility.Never
                    End If
                Else
                    ' With a location chosen, only the grid is loaded; View Route stays hidden
                    ' unless the user cancelled re-selection in GetList.
                    GetList()

                    If Not blnCancel Then
                        btnEndRouteSelection.Visibility = BarItemVisibility.Always
                    Else
                        btnEndRouteSelection.Visibility = BarItemVisibility.Never
                        btnViewRoute.Visibility = BarItemVisibility.Always
                    End If
                End If
            Else
                MessageBox.Show("No location data", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route: Error Message:" & "" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' The lookup dialog is disposed on every path, including the early closes.
            If Not objLookUp Is Nothing Then
                objLookUp.Dispose()
            End If
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        ' Opens the route selection topic in ETHelp.chm, in the HelpFiles folder under the
        ' application's startup path.
        Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\" & "ETHelp.chm", "etddrteselect.htm")
    End Sub

    Private Sub GridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridView1.KeyDown
        ' Any key moves focus to the third visible column; GetList leaves four columns visible, so
        ' index 2 exists.
        GridView1.FocusedColumn = GridView1.VisibleColumns(2)
        ' Space or Enter toggles the focused row's Select value; negative row handles are not data
        ' rows and are skipped, and a DBNull value counts as False, so the first toggle sets it
        ' True.
        If e.KeyCode = Keys.Space Or e.KeyCode = Keys.Enter Then
            If GridView1.FocusedRowHandle < 0 Then
                Return
            End If
            ' BeginUpdate and EndUpdate group the change into one grid refresh.
            GridView1.BeginUpdate()
            Dim val As Boolean = CBool(IIf(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Select") Is DBNull.Value, 0, GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Select")))
            GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Select") = Not val
            GridView1.EndUpdate()
        End If

    End Sub
    ''' <summary>
    ''' Toggles the underlying row's Select value from its current DataRow value, with DBNull
    ''' treated as False, each time the check editor reports a change on a data row.
    ''' </summary>
    Private Sub repoChkSelect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles repoChkSelect.CheckedChanged
        If GridView1.FocusedRowHandle < 0 Then

            Exit Sub
        End If
        GridView1.BeginUpdate()
        Dim val As Boolean = CBool(IIf(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Select") Is DBNull.Value, 0, GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Select")))
        GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("Select") = Not val
        GridView1.EndUpdate()
    End Sub

   
    Private Sub btnEndRouteSelection_ItemPress(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEndRouteSelection.ItemPress
        ' Applies the same first-row check as the F2 shortcut before ending the selection.
        Dim rowIndex As Integer = GridView1.FocusedRowHandle
        If rowIndex = 0 Then
            Me.GridView1.GetDataRow(rowIndex).Item("Select") = True
        End If
        ' PerformClick runs only when no mouse button is down; a mouse press is left to the normal
        ' ItemClick event.
        If Control.MouseButtons = Windows.Forms.MouseButtons.None Then btnEndRouteSelection.PerformClick()
    End Sub

    ''' <summary>
    ''' Opens the day's log file for writing into the shared fields; the ETLogs folder under the
    ''' startup path is created if needed, slashes in the short date become underscores in the file
    ''' name, and an existing file is appended to.
    ''' </summary>
    Sub OpenFile()
        Dim strLogFile As String
        Try
            If Not Directory.Exists(Application.StartupPath & "\ETLogs") Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            strLogFile = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(strLogFile) Then
                fileStream = New FileStream(strLogFile, FileMode.Append, System.IO.FileAccess.Write)
            Else : fileStream = New FileStream(strLogFile, FileMode.Create, System.IO.FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Each entry opens the file, writes a timestamped line and a separator line, and closes it
    ''' again; failures show a message instead of throwing, so logging never raises an error inside
    ''' a caller's Catch.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(DateTime.Now & "  " + strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the writer first, which flushes its buffered text, then the underlying stream.
    ''' </summary>
    Public Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a stack trace from the exception with file information and reads the line of its last
    ''' frame, the method that caught it; GetFileLineNumber gives 0 when no symbol information is
    ''' available, and any failure returns the fallback text.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim st As Diagnostics.StackTrace = New Diagnostics.StackTrace(ex1, True)
            Dim sf As Diagnostics.StackFrame = st.GetFrame(st.FrameCount - 1)
            Dim intLineNumber As Integer = sf.GetFileLineNumber()
            Return Convert.ToString(intLineNumber)
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function

End Class
