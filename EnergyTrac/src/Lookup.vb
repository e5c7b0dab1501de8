' Shows a caller-supplied DataTable in a DevExpress grid as a pick list and hands the user's
' choice back through Startup.objConfiguration rather than through a return value. The caller sets
' the table, the display and value column names, the mode, the starting row and the button caption
' through properties before the form loads. Lookup_Load adds a fresh Boolean "Select" tick column
' and hides every column whose field name lacks "Display". The tick is toggled by the check
' editor, Space/Enter or the select button. btnSelect_ItemClick then turns the ticked rows into
' ListReturnValue, ListReturnText and ListItemSelected and closes the form. Errors are appended to
' a per-day log file under ETLogs through OpenFile, WriteLog and CloseFile, which share the two
' Shared stream fields.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports RenroRia
Imports System.IO
Public Class Lookup
    Inherits _Base

    ''' <summary>
    ''' Shared by every Lookup instance; OpenFile replaces both on each WriteLog and CloseFile
    ''' closes them, so an open file is held only between those two calls.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    Private strErrMsg As String = ""
    ''' <summary>
    ''' Created with the form and disposed in Lookup_FormClosing; nothing else in this class calls
    ''' it.
    ''' </summary>
    Private objBeginDayProcedure As New clsBeginDayProcedure
    Private dsLookupTable As DataTable
    Property lookuptable() As DataSet
    Property boolListItemSelected() As Boolean

    Dim strCol1FilledN As String
    Dim strCol2FilledN As String
    Dim strColCaption As String
    Dim strFormText As String
    Dim blnMultiSelectionMode As Boolean
    Dim strFindForSelection As String
    Dim intGridSelectedIndex As Integer
    Dim strButtonCaption As String

    ''' <summary>
    ''' Shared, so the table set through LookupDataTable is the same for all Lookup instances and
    ''' stays set after the form closes; Lookup_Load changes its columns in place, so the caller's
    ''' table ends up with the Select column.
    ''' </summary>
    Private Shared dtblLookupDataTable As DataTable

    Public Property LookupDataTable() As DataTable
        Get
            Return dtblLookupDataTable
        End Get
        Set(ByVal Value As DataTable)
            dtblLookupDataTable = Value
        End Set
    End Property
    ''' <summary>
    ''' Column whose value for the chosen row becomes ListReturnText.
    ''' </summary>
    Public Property DisplayMember() As String
        Get
            Return strCol1FilledN
        End Get
        Set(ByVal Value As String)
            strCol1FilledN = Value
        End Set
    End Property
    ''' <summary>
    ''' Column whose values from the ticked rows are joined into ListReturnValue.
    ''' </summary>
    Public Property ValueMember() As String
        Get
            Return strCol2FilledN
        End Get
        Set(ByVal Value As String)
            strCol2FilledN = Value
        End Set
    End Property
    Public Property ColumnCaption() As String
        Get
            Return strColCaption
        End Get
        Set(ByVal Value As String)
            strColCaption = Value
        End Set
    End Property
    Public Property FormText() As String
        Get
            Return strFormText
        End Get
        Set(ByVal Value As String)
            strFormText = Value
        End Set
    End Property
    ''' <summary>
    ''' When False, a toggled tick submits the choice at once and btnSelect_ItemClick refuses more
    ''' than one tick.
    ''' </summary>
    Public Property MultiSelectionMode() As Boolean
        Get
            Return blnMultiSelectionMode
        End Get
        Set(ByVal Value As Boolean)
            blnMultiSelectionMode = Value
        End Set
    End Property
    Public Property FindForSelection() As Boolean
        Get
            Return strFindForSelection
        End Get
        Set(ByVal Value As Boolean)
            strFindForSelection = Value
        End Set
    End Property
    ''' <summary>
    ''' Row handle that is focused and selected on load and when shown; a negative value clears the
    ''' selection in Lookup_Load and falls back to row 0 in Lookup_Shown.
    ''' </summary>
    Public Property GridSelectedIndex() As Integer
        Get
            Return intGridSelectedIndex
        End Get
        Set(ByVal Value As Integer)
            intGridSelectedIndex = Value
        End Set
    End Property
    ''' <summary>
    ''' Only "Reprint" and "Void" change the captions in Lookup_Load; any other value, including
    ''' Nothing, gives "Select".
    ''' </summary>
    Public Property LookupButtonCaption() As String
        Get
            Return strButtonCaption
        End Get
        Set(ByVal Value As String)
            strButtonCaption = Value
        End Set
    End Property

    ''' <summary>
    ''' A disposal failure is only logged, so the form still closes.
    ''' </summary>
    Private Sub Lookup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If objBeginDayProcedure IsNot Nothing Then
                objBeginDayProcedure.Dispose()
            End If
        Catch ex As Exception
            WriteLog("Look Up: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Shortcut keys are honoured only when ShowShortCutKey is on: F2 runs the select button and
    ''' Escape runs the close button.
    ''' </summary>
    Private Sub Lookup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            If Startup.objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.F2 Then

                    Dim intSelectedRow As Integer
                    intSelectedRow = grvLookup.FocusedRowHandle
                    ' In either mode the row gets a tick here only when the focused handle is 0,
                    ' before btnSelect is run.
                    If intSelectedRow = 0 And MultiSelectionMode = True Then
                        grvLookup.GetDataRow(intSelectedRow).Item("Select") = True
                    ElseIf intSelectedRow = 0 And MultiSelectionMode = False Then
                        grvLookup.GetDataRow(intSelectedRow).Item("Select") = True
                    End If


                    btnSelect.PerformClick()
                End If
                If e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                End If
            End If
        Catch ex As Exception
            WriteLog("Look Up: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' With zero rows the user is told, ListItemSelected is cleared and the form closes before any
    ''' grid setup is done.
    ''' </summary>
    Private Sub Lookup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        Me.grvLookup.ActiveFilter.Clear()
        Me.grvLookup.ActiveFilter.NonColumnFilter = " "
        If Startup.objConfiguration.ShowShortCutKey = True Then

            Dim filtrStr As String = btnClose.Caption
            ' The prefix is added only when the caption does not already carry it, so it never
            ' appears twice.
            If Not btnClose.Caption.Contains("Esc - ") Then
                btnClose.Caption = "Esc - " + btnClose.Caption
            End If
        End If

        Dim intColumn As Integer = 0
        Try
            ' Reset first, so a close from the empty-table branch or after an exception reports no
            ' selection.
            Startup.objConfiguration.ListItemSelected = False
            If dtblLookupDataTable.Rows.Count = 0 Then
                My.Forms.MessageBox.Show("No data found", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Startup.objConfiguration.ListItemSelected = False
                Me.Close()
                Return

            End If
            Me.Text = strFormText
            grvLookup.OptionsView.ShowAutoFilterRow = True
            ' The Select column is always rebuilt, so every row starts unticked: an existing one
            ' is dropped with its old ticks, and a new column defaulting to False fills all
            ' current rows.
            If Not dtblLookupDataTable.Columns.Contains("Select") Then
                Dim chkBoxColumn As New DataColumn
                With chkBoxColumn
                    .ColumnName = "Select"
                    .DataType = System.Type.GetType("System.Boolean")
                    .DefaultValue = False
                End With
                dtblLookupDataTable.Columns.Add(chkBoxColumn)
            Else
                dtblLookupDataTable.Columns.Remove("Select")
                Dim chkBoxColumn As New DataColumn
                With chkBoxColumn
                    .ColumnName = "Select"
                    .DataType = System.Type.GetType("System.Boolean")
                    .DefaultValue = False
                End With
                dtblLookupDataTable.Columns.Add(chkBoxColumn)
            End If

            ' Bound after the Select column is added, so the grid creates a column for it.
            grdLookUp.DataSource = dtblLookupDataTable

            grvLookup.OptionsView.ColumnAutoWidth = False
            grvLookup.BestFitColumns()
            grvLookup.Appearance.FocusedRow.BackColor = Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(238, Byte), Integer))
            ' Only fields whose name contains "Display" stay visible. A name with exactly one
            ' hyphen shows its second part as the caption, e.g. "Display-Customer Name" gives
            ' "Customer Name". A name such as "Display-A-B" splits into three parts and keeps its
            ' default caption.
            For intColumn = 0 To grvLookup.Columns.Count - 1

                If Not grvLookup.Columns(intColumn).FieldName.Contains("Display") = True Then
                    grvLookup.Columns(intColumn).Visible = False
                Else
                    If grvLookup.Columns(intColumn).FieldName.Split(CType("-", Char)).Length = 2 Then
                        grvLookup.Columns(intColumn).Caption = grvLookup.Columns(intColumn).FieldName.Split(CType("-", Char))(1)
                    End If
                End If
                ' Only the Select column is editable, so a tick is the only change a user can make
                ' to cell values.
                If grvLookup.Columns(intColumn).FieldName = "Select" Then
                    grvLookup.Columns(intColumn).OptionsColumn.AllowEdit = True
                    grvLookup.Columns(intColumn).OptionsColumn.ReadOnly = False
                Else
                    grvLookup.Columns(intColumn).OptionsColumn.AllowEdit = False
                    grvLookup.Columns(intColumn).OptionsColumn.ReadOnly = True
                End If
            Next
            ' The loop above hides Select because its name lacks "Display", so it is shown again
            ' here and moved to the first position.
            grvLookup.Columns("Select").Visible = True
            grvLookup.Columns("Select").VisibleIndex = 0
            grvLookup.Columns("Select").ColumnEdit = repoChkSelect
            grvLookup.Columns("Select").Width = 70
            ' Row selection follows the mode, but it is separate from the ticks; only the ticks
            ' decide what btnSelect_ItemClick returns.
            grvLookup.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
            If blnMultiSelectionMode = False Then
                grvLookup.OptionsSelection.MultiSelect = False
            Else
                grvLookup.OptionsSelection.MultiSelect = True
            End If

            ' A negative index clears the selection here; Lookup_Shown sets the focus again once
            ' the form appears.
            If GridSelectedIndex >= 0 Then
                grvLookup.FocusedRowHandle = GridSelectedIndex
                grvLookup.SelectRow(grvLookup.FocusedRowHandle)
            Else
                grvLookup.ClearSelection()
            End If

            ' The same word is used for the button, the check editor and the column header; with
            ' shortcut keys on, the button also shows "F2 - ".
            Select Case strButtonCaption
                Case "Reprint"
                    If Startup.objConfiguration.ShowShortCutKey = True Then
                        btnSelect.Caption = "F2 - Print"
                        repoChkSelect.Caption = "Print"
                    Else
                        btnSelect.Caption = "Print"
                        repoChkSelect.Caption = "Print"
                    End If
                    grvLookup.Columns("Select").Caption = "Print"
                Case "Void"
                    If Startup.objConfiguration.ShowShortCutKey = True Then
                        btnSelect.Caption = "F2 - Void"
                        repoChkSelect.Caption = "Void"
                    Else
                        btnSelect.Caption = "Void"
                        repoChkSelect.Caption = "Void"
                    End If
                    grvLookup.Columns("Select").Caption = "Void"
                Case Else
                    If Startup.objConfiguration.ShowShortCutKey = True Then
                        btnSelect.Caption = "F2 - Select"
                        repoChkSelect.Caption = "Select"
                    Else
                        btnSelect.Caption = "Select"
                        repoChkSelect.Caption = "Select"
                    End If
                    grvLookup.Columns("Select").Caption = "Select"
            End Select
            ' In discount mode no row starts selected, matching btnSelect_ItemClick, which in that
            ' mode accepts zero ticks.
            If Startup.objConfiguration.ShowDiscountLookup = True Then
                grvLookup.ClearSelection()
            Else
                grvLookup.Focus()
            End If
            grvLookup.OptionsSelection.EnableAppearanceFocusedCell = False
        Catch ex As Exception
            My.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Look Up: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
        ' This is sent after the Try block, so it still runs when setup failed, but not after the
        ' empty-table Return.
        SendKeys.Send("{TAB}")
    End Sub

    ''' <summary>
    ''' Counts ticks over the grid's row handles 0 to RowCount-1, checks them against the mode,
    ''' builds the return values and closes. When the table has no rows, it reports no selection and
    ''' still closes.
    ''' </summary>
    Private Sub btnSelect_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelect.ItemClick
        Try
            If dtblLookupDataTable.Rows.Count = 0 Then
                My.Forms.MessageBox.Show("No data found", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Startup.objConfiguration.ListItemSelected = False
            Else
                Dim strText As String = ""
                Dim intRow As Integer

                ' With no focused data row, nothing is returned and the form stays open.
                If grvLookup.FocusedRowHandle < 0 Then
                    Exit Sub
                End If

                Dim intSelect As Integer = 0
                For intRow = 0 To grvLookup.RowCount - 1
                    If grvLookup.GetDataRow(intRow).Item("Select") = True Then
                        intSelect = intSelect + 1
                    End If
                Next

                ' Single mode refuses two or more ticks and leaves the form open, so the user can
                ' untick.
                If blnMultiSelectionMode = False And intSelect > 1 Then
                    My.Forms.MessageBox.Show("Please select only one record.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                ' In discount mode zero ticks are accepted; no row then matches, so
                ' ListReturnValue is an empty string.
                If Startup.objConfiguration.ShowDiscountLookup = True Then
                ElseIf intSelect <= 0 Then
                    My.Forms.MessageBox.Show("No record is selected. Please select atleast one record", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                ' With exactly one tick the value and text are read from the row that carries the tick.
                Dim intTextRow As Integer = grvLookup.FocusedRowHandle
                If intSelect = 1 Then
                    For intRow = 0 To grvLookup.RowCount - 1
                        If grvLookup.GetDataRow(intRow).Item("Select") = True Then
                            strText = grvLookup.GetRowCellValue(intRow, strCol2FilledN)
                            intTextRow = intRow
                        End If
                    Next
                Else
                    ' Two or more ticks are joined in row order with "!", e.g. ValueMember values
                    ' 5, 7 and 9 give "5!7!9"; only the first value is checked for DBNull.
                    Dim blnFirstCheck As Boolean = False
                    For intRow = 0 To grvLookup.RowCount - 1
                        If grvLookup.GetDataRow(intRow).Item("Select") = True Then
                            If (blnFirstCheck = False) Then
                                strText = IIf(IsDBNull(grvLookup.GetRowCellValue(intRow, strCol2FilledN)) = True, "", grvLookup.GetRowCellValue(intRow, strCol2FilledN))
                                blnFirstCheck = True
                            Else
                                strText = strText & "!" & grvLookup.GetRowCellValue(intRow, strCol2FilledN)
                            End If
                        End If
                    Next
                End If

                Startup.objConfiguration.ListReturnValue = strText
                ' The returned text comes from the DisplayMember column of the ticked row, or of the
                ' focused row when several rows or none are ticked.
                Startup.objConfiguration.ListReturnText = IIf(IsDBNull(grvLookup.GetRowCellValue(intTextRow, strCol1FilledN)) = True, "", grvLookup.GetRowCellValue(intTextRow, strCol1FilledN))
                ' Set last, so a caller that checks ListItemSelected finds both return values
                ' already filled.
                Startup.objConfiguration.ListItemSelected = True
            End If
            ' The form closes on the empty-table path and after a successful pick; the Exit Sub
            ' paths above leave it open.
            Me.Close()
        Catch ex As Exception
            My.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Look Up: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Cancel path: ListItemSelected is cleared so the caller ignores any return values left from
    ''' an earlier lookup.
    ''' </summary>
    Private Sub btnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Startup.objConfiguration.ListItemSelected = False
        Me.Close()
    End Sub


    ''' <summary>
    ''' The focused column moves to the third visible column on every key press. Space or Enter then
    ''' flips the tick on the focused row, and in single mode the flip is submitted at once.
    ''' </summary>
    Private Sub grvLookup_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles grvLookup.KeyDown
        grvLookup.FocusedColumn = grvLookup.VisibleColumns(2)
        Try
            If e.KeyCode = Keys.Space Or e.KeyCode = Keys.Enter Then

                If grvLookup.FocusedRowHandle < 0 Then
                    Exit Sub
                End If

                ' The update bracket makes the grid redraw once, after the value has changed.
                grvLookup.BeginUpdate()
                ' A DBNull tick is read as unticked, so the first toggle of such a row stores
                ' True.
                Dim blnChecked As Boolean = IIf(grvLookup.GetDataRow(grvLookup.FocusedRowHandle).Item("Select") Is DBNull.Value, 0, grvLookup.GetDataRow(grvLookup.FocusedRowHandle).Item("Select"))
                grvLookup.GetDataRow(grvLookup.FocusedRowHandle).Item("Select") = Not blnChecked
                grvLookup.EndUpdate()

                If blnMultiSelectionMode = False Then
                     btnSelect.PerformClick()
                End If
            End If

        Catch ex As Exception
            WriteLog("Look Up: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub Lookup_LocationChanged(sender As Object, e As System.EventArgs) Handles Me.LocationChanged

    End Sub
    ''' <summary>
    ''' Runs after Load. A non-negative GridSelectedIndex is focused and selected, otherwise row 0,
    ''' so Space/Enter and F2 have a focused row to act on.
    ''' </summary>
    Private Sub Lookup_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Try
            If Not GridSelectedIndex < 0 Then
                grvLookup.FocusedRowHandle = GridSelectedIndex
                grvLookup.SelectRow(grvLookup.FocusedRowHandle)
            Else
                grvLookup.FocusedRowHandle = 0
                grvLookup.SelectRow(0)
            End If
            grvLookup.Focus()
        Catch ex As Exception
            WriteLog("Look Up: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try

       
    End Sub
    ''' <summary>
    ''' Inverts the stored tick of the focused row, reading DBNull as unticked, and in single mode
    ''' submits the choice straight away through btnSelect.
    ''' </summary>
    Private Sub repoChkSelect_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles repoChkSelect.CheckedChanged
        Try
            If grvLookup.FocusedRowHandle < 0 Then
                Exit Sub
            End If

            grvLookup.BeginUpdate()
            Dim blnChecked As Boolean = IIf(grvLookup.GetDataRow(grvLookup.FocusedRowHandle).Item("Select") Is DBNull.Value, 0, grvLookup.GetDataRow(grvLookup.FocusedRowHandle).Item("Select"))
            grvLookup.GetDataRow(grvLookup.FocusedRowHandle).Item("Select") = Not blnChecked
            grvLookup.EndUpdate()

            If blnMultiSelectionMode = False Then
                btnSelect.PerformClick()
            End If

        Catch ex As Exception
            WriteLog("Look Up: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Ticks the focused row when the select button is pressed; a row that is already ticked is
    ''' left as it is, and a negative handle does nothing.
    ''' </summary>
    Private Sub btnSelect_ItemPress(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSelect.ItemPress

        Try
            Dim currentFocusRow As Integer
            currentFocusRow = grvLookup.FocusedRowHandle

            If grvLookup.FocusedRowHandle < 0 Then
                Exit Sub
            End If

            If grvLookup.GetDataRow(currentFocusRow).Item("Select") = False Then
                grvLookup.GetDataRow(currentFocusRow).Item("Select") = True
            End If

        Catch ex As Exception
            WriteLog("Look Up: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Opens the day's log file in ETLogs beside the executable, appending when it exists and
    ''' creating it otherwise. The name is built from the short date with "/" replaced by "_", so a
    ''' slashed date still gives a valid file name. On failure it shows a message and leaves the
    ''' Shared fields as they were.
    ''' </summary>
    Public Sub OpenFile()
        Dim strFileName As String
        Try
            If Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            strFileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(strFileName) Then
                fileStream = New FileStream(strFileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFileName, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            My.Forms.MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End Try

    End Sub
    ''' <summary>
    ''' Each entry opens the file, writes a timestamped line and a separator, and closes it, so no
    ''' handle stays open between entries. If OpenFile failed, WriteLine throws and the same message
    ''' is shown here.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            My.Forms.MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' The writer is closed before the stream beneath it; any failure shows the same log message.
    ''' </summary>
    Public Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            My.Forms.MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Takes the last frame of the exception's stack trace, which is the method that caught it, and
    ''' returns that frame's line number as text. The number is 0 when no symbol file supplies line
    ''' data, and any failure returns "Line Number not found.".
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Dim strLineNumber As String
        Try
            Dim st As New System.Diagnostics.StackTrace(ex1, True)
            Dim sf As System.Diagnostics.StackFrame = st.GetFrame(st.FrameCount - 1)
            strLineNumber = Convert.ToString(sf.GetFileLineNumber)
        Catch ex As Exception
            strLineNumber = "Line Number not found."

        End Try
        Return strLineNumber

    End Function


    
End Class
