' Shows the system setup parameters in a grid, lets the user import an XML file of values,
' compares it with the current ones, and writes the chosen imported values back through
' objConfiguration. It can also export the current setup to XML and print the grid to PDF. Load
' runs LoadConfigData, which builds the bound table with the extra "Select" and "Import Value"
' columns and renames chrParamValue to "Value". SetGridProperties then formats it. Import, export,
' row styling and save all rely on those column names. Save stays disabled until an import
' succeeds, and after saving the data is reloaded; every handler sends its errors to WriteLog.
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports System.IO

Public Class TestData
    ''' <summary>
    ''' Shared by every instance of the form; each WriteLog call opens them and closes them again,
    ''' so they hold nothing open between log entries.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter

    ''' <summary>
    ''' Holds the table bound to the grid; it is replaced with a new DataSet on each load, import
    ''' and export, and Tables(0) is always the table being worked on.
    ''' </summary>
    Dim dsSetup As New DataSet

    ''' <summary>
    ''' Passed to UpdateConfigurationData in btnSave_ItemClick; its text becomes the exception
    ''' message when that call returns False.
    ''' </summary>
    Dim strErrmsg As String

    ''' <summary>
    ''' Rebinds the grid to the PetroCus rows instead of the setup table without calling
    ''' SetGridProperties, so the setup column layout does not apply to this view.
    ''' </summary>
    Private Sub btnShowCustomer_Click(sender As System.Object, e As System.EventArgs) Handles btnShowCustomer.Click
        Dim objTestDataDA As New TestSummitDataTableAdapters.PetroCusTableAdapter
        Dim objTestData As TestSummitData.PetroCusDataTable

        Try
            objTestData = objTestDataDA.GetData
            grdSystemControl.DataSource = objTestData
            ' Turning off auto width lets each column keep its own width instead of being squeezed
            ' to fit the grid.
            gvSystemControl.OptionsView.ColumnAutoWidth = False
        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Runs LaptopConfiguration on every close; a failure is only logged, and the close is not
    ''' cancelled.
    ''' </summary>
    Private Sub TestData_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            objConfiguration.LaptopConfiguration()
        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Shortcuts work only when ShowShortCutKey is on, and they reuse the toolbar buttons through
    ''' PerformClick. The function keys are tested before the Control branch, so Ctrl+F2 still
    ''' imports. Ctrl+S has KeyCode S, so it fails the F2, F3, Esc and F1 tests, reaches the Control
    ''' branch and triggers Save.
    ''' </summary>
    Private Sub TestData_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.F2 Then
                    btnImport.PerformClick()
                ElseIf e.KeyCode = Keys.F3 Then
                    btnExport.PerformClick()
                ElseIf e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                ElseIf e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                ElseIf e.Control = True Then
                    If e.KeyCode = Keys.S Then
                        btnSave.PerformClick()
                    ElseIf e.KeyCode = Keys.P Then
                        btnPrint.PerformClick()
                    End If


                End If
            End If
        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Save starts disabled because there is nothing to save until an XML import fills "Import
    ''' Value". The tooltips match the keys handled in TestData_KeyDown.
    ''' </summary>
    Private Sub TestData_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            btnSave.Enabled = False
            If objConfiguration.ShowShortCutKey = True Then
                'add the ToolTips
                btnClose.SuperTip = New DevExpress.Utils.SuperToolTip
                btnClose.SuperTip.Items.Add("Esc")
                btnSave.SuperTip = New DevExpress.Utils.SuperToolTip
                btnSave.SuperTip.Items.Add("Ctrl+S")
                btnHelp.SuperTip = New DevExpress.Utils.SuperToolTip
                btnHelp.SuperTip.Items.Add("F1")
                btnImport.SuperTip = New DevExpress.Utils.SuperToolTip
                btnImport.SuperTip.Items.Add("F2")
                btnExport.SuperTip = New DevExpress.Utils.SuperToolTip
                btnExport.SuperTip.Items.Add("F3")
                btnPrint.SuperTip = New DevExpress.Utils.SuperToolTip
                btnPrint.SuperTip.Items.Add("Ctrl+P")
            End If
            LoadConfigData()
        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Fills the typed dataset and works on a Copy of its table, so grid edits and added columns do
    ''' not change ET2000TSDataSet4. The "Driver Config" folder is created here so later dialogs and
    ''' the PDF export have a folder to point at.
    ''' </summary>
    Private Sub LoadConfigData()
        Try
            If Directory.Exists(Application.StartupPath & "\Driver Config\") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\Driver Config\")
            End If
            Me.GetSystemSetupPageOneTableAdapter.Fill(Me.ET2000TSDataSet4.GetSystemSetupPageOne)
            dsSetup = New DataSet
            Dim tblSystemsetup As DataTable
            tblSystemsetup = ET2000TSDataSet4.GetSystemSetupPageOne.Copy
            ' Either way the table ends up with a fresh Boolean "Select" column defaulting to
            ' False, so every row starts unselected after each reload.
            If tblSystemsetup.Columns.Contains("Select") = False Then

                Dim col As DataColumn = New DataColumn()
                With col
                    .ColumnName = "Select"
                    .DataType = Type.GetType("System.Boolean")
                    .DefaultValue = False
                End With

                tblSystemsetup.Columns.Add(col)
            Else
                tblSystemsetup.Columns.Remove("Select")

                Dim col As DataColumn = New DataColumn()
                With col
                    .ColumnName = "Select"
                    .DataType = Type.GetType("System.Boolean")
                    .DefaultValue = False
                End With

                tblSystemsetup.Columns.Add(col)
            End If
            dsSetup.Tables.Add(tblSystemsetup)
            If IsNothing(dsSetup) = False Then
                If dsSetup.Tables.Count > 0 Then
                    ' Added as a string column with DBNull in every row; import fills it only for
                    ' rows whose chrID appears in the XML file.
                    dsSetup.Tables(0).Columns.Add("Import Value")

                    ' Import, export, row styling and save all read the current value under the
                    ' name "Value", so this rename must happen before the grid is bound.
                    If dsSetup.Tables(0).Columns.Contains("chrParamValue") Then dsSetup.Tables(0).Columns("chrParamValue").ColumnName = "Value"

                    ' Clearing the source first detaches the previous table before the newly built
                    ' one is bound.
                    grdSystemControl.DataSource = Nothing
                    grdSystemControl.DataSource = dsSetup.Tables(0)
                    SetGridProperties()
                End If
            End If

        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Shows only the seven listed fields and hides every other column. Only "Select" can be
    ''' edited, and it then fixes the column order and turns on wrapping text editors. It indexes
    ''' the columns by name, so it expects the table built by LoadConfigData or by the import.
    ''' </summary>
    Private Sub SetGridProperties()
        Try
            gvSystemControl.OptionsView.ShowDetailButtons = False
            gvSystemControl.OptionsView.ShowGroupPanel = False
            gvSystemControl.OptionsView.ShowIndicator = False

            gvSystemControl.Appearance.Row.Font = New Font("Tahoma", 11)
            gvSystemControl.Appearance.HeaderPanel.Font = New Font("Tahoma", 11)
            Dim count As Integer
            For count = 0 To gvSystemControl.Columns.Count - 1
                ' Any column not named here, chrID for example, is hidden but stays in the data,
                ' where import and save still read it.
                If gvSystemControl.Columns(count).FieldName = "intSortOrder" Or gvSystemControl.Columns(count).FieldName = "intPageNumber" Or gvSystemControl.Columns(count).FieldName = "chrParamType" Or gvSystemControl.Columns(count).FieldName = "Value" Or gvSystemControl.Columns(count).FieldName = "Import Value" Or gvSystemControl.Columns(count).FieldName = "chrParamDesc" Or gvSystemControl.Columns(count).FieldName = "Select" Then
                    gvSystemControl.Columns(count).Visible = True
                    gvSystemControl.Columns(count).AppearanceCell.TextOptions.VAlignment = VertAlignment.Top
                    gvSystemControl.Columns(count).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Near
                    If gvSystemControl.Columns(count).FieldName = "chrParamDesc" Then
                        gvSystemControl.Columns(count).Caption = "Property"
                        gvSystemControl.Columns(count).Width = 180
                    End If
                    If gvSystemControl.Columns(count).FieldName = "chrParamType" Then
                        gvSystemControl.Columns(count).Caption = "Param Type"
                        gvSystemControl.Columns(count).Width = 85
                    End If
                    If gvSystemControl.Columns(count).FieldName = "intPageNumber" Then
                        gvSystemControl.Columns(count).Caption = "Page Number"
                        gvSystemControl.Columns(count).Width = 85
                    End If
                    If gvSystemControl.Columns(count).FieldName = "intSortOrder" Then
                        gvSystemControl.Columns(count).Caption = "Sort Order"
                        gvSystemControl.Columns(count).Width = 85
                    End If

                    ' The checkbox is the only editable cell; everything else is read-only, so the
                    ' user can only choose which imported values to apply.
                    If gvSystemControl.Columns(count).FieldName = "Select" Then
                        gvSystemControl.Columns(count).OptionsColumn.AllowEdit = True
                        gvSystemControl.Columns(count).OptionsColumn.ReadOnly = False
                        gvSystemControl.Columns(count).Width = 40
                    Else
                        gvSystemControl.Columns(count).OptionsColumn.AllowEdit = False
                        gvSystemControl.Columns(count).OptionsColumn.ReadOnly = True
                    End If
                Else
                    gvSystemControl.Columns(count).Visible = False
                End If
            Next
            ' Fixes the left-to-right order: checkbox, description, type, page, sort order,
            ' current value, imported value.
            gvSystemControl.Columns("Select").VisibleIndex = 0
            gvSystemControl.Columns("chrParamDesc").VisibleIndex = 1
            gvSystemControl.Columns("chrParamType").VisibleIndex = 2
            gvSystemControl.Columns("intPageNumber").VisibleIndex = 3
            gvSystemControl.Columns("intSortOrder").VisibleIndex = 4
            gvSystemControl.Columns("Value").VisibleIndex = 5
            gvSystemControl.Columns("Import Value").VisibleIndex = 6

            ' Memo editors together with RowAutoHeight let long descriptions and values wrap,
            ' making rows taller instead of cutting the text off.
            gvSystemControl.Columns("chrParamDesc").ColumnEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
            gvSystemControl.Columns("Value").ColumnEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
            gvSystemControl.Columns("Import Value").ColumnEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
            gvSystemControl.Columns("chrParamType").ColumnEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit

            gvSystemControl.OptionsView.RowAutoHeight = True

            ' With focused-cell styling off, the whole focused row uses the single blue colour set
            ' below.
            gvSystemControl.OptionsSelection.EnableAppearanceFocusedCell = False

            gvSystemControl.Appearance.FocusedRow.BackColor = Color.FromArgb(87, 140, 238)
            gvSystemControl.Appearance.FocusedRow.ForeColor = Color.Black

        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Reads a chosen XML file and copies its "Value" into "Import Value" for rows with the same
    ''' chrID. It then ticks "Select" wherever the trimmed import differs from the trimmed current
    ''' value. Only the first table of the XML file is used, and it must have chrID and Value
    ''' columns. A file written by btnExport_ItemClick has both.
    ''' </summary>
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImport.ItemClick
        Dim openXML As New OpenFileDialog
        Try
            If Directory.Exists(Application.StartupPath & "\Driver Config\") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\Driver Config\")
            End If
            openXML.DefaultExt = "xml"
            openXML.Filter = "Xml Files(*.xml)|*.xml"
            openXML.InitialDirectory = Application.StartupPath + "\Driver Config\"
            If openXML.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Dim dsXMLData As New DataSet
                If openXML.FileName = String.Empty Then Exit Sub
                ' A name without ".xml" raises an exception whose message is shown to the user by
                ' the catch block below.
                If openXML.FileName.Contains(".xml") = False Then Throw New Exception("Please select valid xml file.")
                Dim xmlSettings As New System.Xml.XmlReaderSettings
                ' DTD processing is prohibited and no resolver is set, so the reader does not load
                ' DTDs or outside resources named in the file.
                xmlSettings.DtdProcessing = System.Xml.DtdProcessing.Prohibit
                xmlSettings.XmlResolver = Nothing
                Using xmlInput As System.Xml.XmlReader = System.Xml.XmlReader.Create(openXML.FileName, xmlSettings)
                    dsXMLData.ReadXml(xmlInput)
                End Using

                If IsNothing(dsXMLData) = False Then
                    If dsXMLData.Tables.Count > 0 Then
                        dsSetup = New DataSet
                        ' Works on a copy of the table the grid currently shows, so the previous
                        ' Select ticks and import values are replaced by this import.
                        dsSetup.Tables.Add(CType(gvSystemControl.DataSource, DataView).Table.Copy)
                        grdSystemControl.DataSource = Nothing

                        ' Nested scan over every pair of rows. If the XML repeats a chrID, the
                        ' last matching row's value wins.
                        For i As Integer = 0 To dsSetup.Tables(0).Rows.Count - 1
                            For j As Integer = 0 To dsXMLData.Tables(0).Rows.Count - 1
                                If dsSetup.Tables(0).Rows(i).Item("chrID") = dsXMLData.Tables(0).Rows(j).Item("chrID") Then
                                    dsSetup.Tables(0).Rows(i).Item("Import Value") = dsXMLData.Tables(0).Rows(j).Item("Value")
                                End If
                            Next
                        Next
                        ' Clears all ticks first, so only rows that differ in this import end up
                        ' selected.
                        For i As Integer = 0 To dsSetup.Tables(0).Rows.Count - 1
                            dsSetup.Tables(0).Rows(i).Item("Select") = False
                        Next
                        For i As Integer = 0 To dsSetup.Tables(0).Rows.Count - 1
                            For j As Integer = 0 To dsXMLData.Tables(0).Rows.Count - 1
                                If dsSetup.Tables(0).Rows(i).Item("chrID") = dsXMLData.Tables(0).Rows(j).Item("chrID") Then
                                    ' Example: Value "10 " and Import "10" match after Trim and
                                    ' stay unticked, while Value "10" and Import "12" get ticked.
                                    ' Rows with no chrID match in the XML are never compared and
                                    ' stay unticked.
                                    If dsSetup.Tables(0).Rows(i).Item("Import Value").ToString.Trim <> dsSetup.Tables(0).Rows(i).Item("Value").ToString.Trim Then
                                        dsSetup.Tables(0).Rows(i).Item("Select") = True
                                    End If
                                End If
                            Next
                        Next
                        ' The "Version Number" row is never preselected; btnSave_ItemClick also
                        ' skips it even if the user ticks it.
                        For i As Integer = 0 To dsSetup.Tables(0).Rows.Count - 1
                            If dsSetup.Tables(0).Rows(i).Item("chrParamDesc").ToString.Trim = "Version Number" Then
                                dsSetup.Tables(0).Rows(i).Item("Select") = False
                            End If
                        Next
                        grdSystemControl.DataSource = dsSetup.Tables(0)
                        ' Save becomes available only after an import has produced import values
                        ' to apply.
                        btnSave.Enabled = True
                        SetGridProperties()
                    End If
                End If
            End If
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Energy Trac", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not openXML Is Nothing Then openXML.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Writes the grid's current table to a user-chosen XML file without the "Import Value" column.
    ''' The file holds chrID, "Value" and the other columns, which is the shape the import reads
    ''' back.
    ''' </summary>
    Private Sub btnExport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExport.ItemClick
        Dim objXMLStream As Stream
        Dim objSaveXML As New SaveFileDialog
        ' Commits any pending edit in the current row before the table is copied, so the file
        ' reflects what the grid shows.
        gvSystemControl.UpdateCurrentRow()
        gvSystemControl.FocusedRowHandle = 0
        Try
            If Directory.Exists(Application.StartupPath & "\Driver Config\") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\Driver Config\")
            End If
            objSaveXML.Filter = "Xml Files(*.xml)|*.xml"
            objSaveXML.FilterIndex = 1
            objSaveXML.InitialDirectory = Application.StartupPath + "\Driver Config\"
            objSaveXML.ValidateNames = True
            objSaveXML.AddExtension = True
            objSaveXML.DefaultExt = "xml"

            ' Keeps prompting until a name ending in "xml" is chosen or the dialog is cancelled.
            ' EndsWith is case-sensitive here, so a name ending in upper-case XML is asked for
            ' again.
            While True
                If objSaveXML.ShowDialog() = DialogResult.OK Then
                    If objSaveXML.FileName.EndsWith("xml") Then
                        ' OpenFile creates or overwrites the chosen file.
                        objXMLStream = objSaveXML.OpenFile
                        If Not objXMLStream Is Nothing Then
                            dsSetup = New DataSet
                            dsSetup.Tables.Add(CType(gvSystemControl.DataSource, DataView).Table.Copy)
                            dsSetup.Tables(0).Columns.Remove("Import Value")
                            dsSetup.WriteXml(objXMLStream)
                            objXMLStream.Close()
                            ' Exit Try leaves the loop and still runs the Finally block that
                            ' disposes the dialog.
                            Exit Try
                        End If
                    Else
                        MessageBox.Show("File format is not correct. Please try again", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Continue While
                    End If
                Else
                    Exit Try
                End If
            End While
        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not objSaveXML Is Nothing Then objSaveXML.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Paints a row dark grey when it has a non-empty import value that differs from the current
    ''' value after trimming. This is the same comparison the import uses to tick "Select".
    ''' </summary>
    Private Sub gvSystemControl_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvSystemControl.RowStyle
        Try
            ' Negative handles are not data rows, so there are no cells to compare.
            If e.RowHandle < 0 Then
                Exit Sub
            End If
            ' A DBNull "Import Value" means the row had no match in the imported file, or no
            ' import has happened, so the row keeps its normal style.
            If gvSystemControl.GetRowCellValue(e.RowHandle, "Import Value") Is DBNull.Value Then
                Exit Sub
            ElseIf gvSystemControl.GetRowCellValue(e.RowHandle, "Value") Is DBNull.Value Then
                Exit Sub
            End If
            If (Not (gvSystemControl.GetRowCellValue(e.RowHandle, "Import Value") = String.Empty)) Then
                If Not gvSystemControl.GetRowCellValue(e.RowHandle, "Value").ToString.Trim = gvSystemControl.GetRowCellValue(e.RowHandle, "Import Value").ToString.Trim Then
                    e.Appearance.BackColor = Color.DarkGray

                    If gvSystemControl.IsRowSelected(e.RowHandle) Then
                        e.CombineAppearance(e.Appearance)
                    End If
                End If
            End If
        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Me.Close()

        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Applies "Import Value" for each ticked row except "Version Number" through
    ''' UpdateConfigurationData, keyed by chrID. The first failure throws and stops the loop, and
    ''' rows already written are not undone. A ticked row with no import value sends an empty
    ''' string, because DBNull.ToString returns String.Empty.
    ''' </summary>
    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            ' Closing the editor and committing the current row posts a pending checkbox edit
            ' before the loop reads Select.
            gvSystemControl.CloseEditor()
            gvSystemControl.UpdateCurrentRow()
            ' Answering No leaves the grid, the ticks and the Save button unchanged.
            If MessageBox.Show("Are you sure you want to update the changes?", "Energy Trac", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.No Then Exit Sub
            For i As Integer = 0 To gvSystemControl.RowCount - 1
                If gvSystemControl.GetRowCellValue(i, "Select") = True Then
                    If gvSystemControl.GetRowCellValue(i, "chrParamDesc").ToString.Trim <> "Version Number" Then
                        If objConfiguration.UpdateConfigurationData(gvSystemControl.GetRowCellValue(i, "chrID").ToString.Trim, gvSystemControl.GetRowCellValue(i, "Import Value").ToString.Trim, strErrmsg) = False Then
                            Throw New Exception(strErrmsg)
                        End If
                    End If
                End If
            Next
            ' Reloading rebuilds the table from the database, which clears "Import Value" and
            ' every tick. Save is disabled again until the next import.
            LoadConfigData()
            btnSave.Enabled = False
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Energy Trac", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Deletes any earlier driver.pdf, exports the grid as shown, and opens the result with the
    ''' default program for PDF files. It relies on the "Driver Config" folder that LoadConfigData
    ''' creates on load.
    ''' </summary>
    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Try
            If File.Exists(Application.StartupPath & "\Driver Config\driver.pdf") = True Then File.Delete(Application.StartupPath & "\Driver Config\driver.pdf")
            grdSystemControl.ExportToPdf(Application.StartupPath & "\Driver Config\driver.pdf")
            System.Diagnostics.Process.Start(Application.StartupPath & "\Driver Config\driver.pdf")
        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub PrintPdf()
    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens the import/export topic inside the help file in the HelpFiles folder.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "f2_-_import_export.htm")
        Catch ex As Exception
            WriteLog("Test Data: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#Region "Log"
    ''' <summary>
    ''' Opens one log file per day under ETLogs. Slashes in the short date are replaced by
    ''' underscores so the date can be part of the file name. An existing file is appended to;
    ''' otherwise a new one is created.
    ''' </summary>
    Public Sub OpenFile()
        Try
            Dim strLogFile As String
            If Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            strLogFile = Application.StartupPath & "\ETLogs\" & "ETLogs" & "-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(strLogFile) Then
                fileStream = New FileStream(strLogFile, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strLogFile, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            ' On failure the shared streams are not reopened, so the WriteLine in WriteLog then
            ' fails and WriteLog shows its own message as well.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Opens, writes a timestamped entry plus a separator line, and closes on every call, so each
    ''' entry is on disk once the call returns.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try

            OpenFile()
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Closing the writer first flushes its buffered text to the stream before the stream itself is
    ''' closed.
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
    ''' Returns the source line of the last frame in the exception's stack trace as text.
    ''' GetFileLineNumber gives 0 when no symbol file is available, so the log then shows "0"; any
    ''' failure here returns the fallback text instead.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim lineNumber As Int32 = 0
            Dim objTrace As New System.Diagnostics.StackTrace(ex1, True)
            Dim objFrame As System.Diagnostics.StackFrame = objTrace.GetFrame(objTrace.FrameCount - 1)
            lineNumber = objFrame.GetFileLineNumber()
            Return (Convert.ToString(lineNumber))
        Catch ex As Exception
            Return ("Line Number not found.")
        End Try
    End Function
#End Region

End Class
