' Shows one of three driver-specific lists (terms codes, inventory items or available discounts)
' in a grid and prints it as a paged, fixed-width text report. The caller sets ReportName before
' the form loads. Load maps that name to a command name, and GetData fetches the rows for the
' configured driver into dsDataSet and renames the result table to tblSchema, which the grid then
' binds to. Printing reads the same dsDataSet, so it depends on a successful load: PrintReport
' writes invoice.prn in the application folder, sizes each column with SetMaxWidthValues, then
' hands the file to a raw printer or a meter interface. Handlers report errors by message box and
' through WriteLog, which opens and closes the shared log stream around each entry.
#Region "Imports"
Imports System.IO.File
Imports RenroRia


#End Region

Public Class DataViewPrint




#Region "Private Declarations"
    ''' <summary>
    ''' Log file handles set by OpenFile and released by CloseFile. Being Shared, they are a single
    ''' pair for all instances of the form.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    Public Shared streamWriter As System.IO.StreamWriter
    ''' <summary>
    ''' Set by the caller through ReportName before Load runs. It must match one of the Case labels
    ''' in Load exactly, otherwise no list is fetched or bound.
    ''' </summary>
    Private strReportName As String
    ''' <summary>
    ''' Command name chosen in Load, which GetData switches on.
    ''' </summary>
    Private strCommandText As String
    Private objclsDisplayFile As New clsDisplayFile
    Private strErrMsg As String
    ''' <summary>
    ''' Holds the fetched view. Its result table is renamed to tblSchema, the only table name the
    ''' grid and print code look up.
    ''' </summary>
    Private dsDataSet As DataSet
    ''' <summary>
    ''' Reset before each print; intCurrentTotalPages receives the page estimate shown to the user.
    ''' </summary>
    Private intCurrentTotalPages As Integer
    Private intCurrentPageNumber As Integer
#End Region
    Private dgViewer As DataGrid
 

    Public Property ReportName() As String
        Get
            Return strReportName
        End Get
        Set(ByVal Value As String)
            strReportName = Value
        End Set
    End Property

    ''' <summary>
    ''' Shortcut keys act only when the configuration enables them, matching the caption prefixes
    ''' added in Load. Each key clicks the corresponding bar button, so the same handler code runs
    ''' as for a mouse click.
    ''' </summary>
    Private Sub DataViewPrint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If objConfiguration.ShowShortCutKey Then
                If e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                End If
                If e.KeyCode = Keys.F4 Then
                    btnPrint.PerformClick()
                End If
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Data View Print: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        End Try
    End Sub

    Private Sub DegreeDayRouteViewPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If objConfiguration.ShowShortCutKey Then
                ' These caption prefixes advertise the keys handled in KeyDown and are added under
                ' the same condition.
                btnPrint.Caption = "F4 - " & btnPrint.Caption
                btnClose.Caption = "Esc - " & btnClose.Caption
            End If

            ' Each case sets the title and command, fetches, and binds only if rows exist. GetData
            ' has already shown a message and closed the form when the view is empty or the fetch
            ' fails.
            Select Case strReportName
                Case "View Terms Codes"
                    Me.Text = "View Terms Code"
                    strCommandText = "GetTermsCodesView"
                    GetData()
                    If dsDataSet.Tables("tblSchema").Rows.Count > 0 Then
                        grdDegreeDayRoute.DataSource = dsDataSet.Tables("tblSchema")
                        ' Columns are fitted to their content first. Auto width is then turned off
                        ' so they keep those widths instead of being squeezed into the grid's
                        ' width.
                        grvDegreeDayRoute.BestFitColumns()
                        grvDegreeDayRoute.OptionsView.ColumnAutoWidth = False
                    End If
                Case "View Inventory Items"
                    Me.Text = "View Inventory Items"
                    strCommandText = "GetInventoryView"
                    GetData()
                    If dsDataSet.Tables("tblSchema").Rows.Count > 0 Then
                        grdDegreeDayRoute.DataSource = dsDataSet.Tables("tblSchema")
                        grvDegreeDayRoute.BestFitColumns()
                        grvDegreeDayRoute.OptionsView.ColumnAutoWidth = False
                    End If
                Case "View Available Discounts"
                    Me.Text = "View Available Discounts"
                    strCommandText = "GetAvailableDiscountsView"
                    GetData()
                    If dsDataSet.Tables("tblSchema").Rows.Count > 0 Then
                        grdDegreeDayRoute.DataSource = dsDataSet.Tables("tblSchema")
                        grvDegreeDayRoute.BestFitColumns()
                        grvDegreeDayRoute.OptionsView.ColumnAutoWidth = False
                    End If

            End Select
        Catch exp As Exception
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Data View Print: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        End Try
    End Sub

    ''' <summary>
    ''' Fetches the view named by strCommandText for the configured driver ID. A False return from
    ''' the data call becomes an exception carrying strErrMsg, and an empty result becomes "No Data
    ''' Found.". Both are shown, logged and close the form, but dsDataSet is still returned, so
    ''' callers must check it themselves. An unknown command name leaves dsDataSet untouched.
    ''' </summary>
    Public Function GetData() As DataSet
        Try
            Select Case strCommandText

                Case "GetTermsCodesView"
                    Dim strDriverID As String = objConfiguration.DriverID
                    If Not objclsDisplayFile.GetTermsCodesView(strDriverID, dsDataSet, strErrMsg) Then
                        Throw New Exception(strErrMsg)
                    End If
                    ' The result table arrives under the DataSet default name Table. Renaming it
                    ' here lets the rest of the form work against tblSchema.
                    dsDataSet.Tables("Table").TableName = "tblSchema"
                    If dsDataSet.Tables("tblSchema").Rows.Count = 0 Then
                        Throw New Exception("No Data Found.")
                    End If
                Case "GetInventoryView"
                    Dim strDriverID As String = objConfiguration.DriverID
                    If Not objclsDisplayFile.GetInventoryView(strDriverID, dsDataSet, strErrMsg) Then
                        Throw New Exception(strErrMsg)
                    End If
                    dsDataSet.Tables("Table").TableName = "tblSchema"
                    If dsDataSet.Tables("tblSchema").Rows.Count = 0 Then
                        Throw New Exception("No Data Found.")
                    End If

                Case "GetAvailableDiscountsView"
                    Dim strDriverID As String = objConfiguration.DriverID
                    If Not objclsDisplayFile.GetAvailableDiscountsView(strDriverID, dsDataSet, strErrMsg) Then
                        Throw New Exception(strErrMsg)
                    End If
                    dsDataSet.Tables("Table").TableName = "tblSchema"
                    If dsDataSet.Tables("tblSchema").Rows.Count = 0 Then
                        Throw New Exception("No Data Found.")
                    End If
            End Select
        Catch exp As Exception
            MessageBox.Show("Error extracting view data. " & exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Data View Print: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
            Me.Close()
        End Try
        Return dsDataSet
    End Function


    ''' <summary>
    ''' Resets the page counters and shows a wait cursor around the print. PrintReport catches its
    ''' own errors, so the cursor is restored after it returns.
    ''' </summary>
    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Try

            Me.Cursor = Cursors.WaitCursor
            intCurrentPageNumber = 1
            intCurrentTotalPages = CInt(0)
            PrintReport()
            Me.Cursor = Cursors.Default
        Catch exp As Exception
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Data View Print: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        End Try
    End Sub

    ''' <summary>
    ''' Builds the whole report as text in invoice.prn, and only then sends it to the printer, so
    ''' the file is complete and closed before the print call. Nothing happens when a route is
    ''' selected or the table is empty, and the user can cancel at the page-count prompt.
    ''' </summary>
    Private Sub PrintReport()
        Dim fileObj As System.IO.StreamWriter = Nothing
        Try
            If objConfiguration.RouteSelected Then
                Exit Sub
            End If
            If dsDataSet.Tables("tblSchema").Rows.Count > 0 Then
                ' Estimate at 55 rows per page: 120 rows give 2.18, rounded to 2. 20 rows give
                ' 0.36, rounded to 0, which the next check raises to 1.
                intCurrentTotalPages = Math.Round(dsDataSet.Tables("tblSchema").Rows.Count / 55)
                If intCurrentTotalPages = 0 Then
                    intCurrentTotalPages = 1
                End If
                If MessageBox.Show("You have chosen to print the report of approximately " & Trim(intCurrentTotalPages) & " pages." & vbCrLf & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    Refresh()
                    Dim ctr As Integer
                    Dim intPageCounter As Integer

                    intPageCounter = 1
                    Dim strLine As String = ""
                    Dim intPageNo As Integer = 1
                    Dim dtNow As Date = Date.Now
                    ' The date is month/day/year without padding, while hour and minute are
                    ' zero-padded below, so 9:05 prints as 09:05.
                    Dim strCurrentDate As String = Trim(dtNow.Month) & "/" & Trim(dtNow.Day) & "/" & Trim(dtNow.Year)
                    Dim strHour, strMinute As String
                    If Len(Trim(dtNow.Hour)) = 1 Then
                        strHour = "0" & Trim(dtNow.Hour)
                    Else
                        strHour = Trim(dtNow.Hour)
                    End If
                    If Len(Trim(dtNow.Minute)) = 1 Then
                        strMinute = "0" & Trim(dtNow.Minute)
                    Else
                        strMinute = Trim(dtNow.Minute)
                    End If
                    ' The print file is rebuilt from scratch on each print, replacing any earlier
                    ' copy.
                    If Not System.IO.File.Exists(Application.StartupPath & "\invoice.prn") Then
                        fileObj = System.IO.File.CreateText(Application.StartupPath & "\invoice.prn")
                    Else
                        System.IO.File.Delete(Application.StartupPath & "\invoice.prn")
                        fileObj = System.IO.File.CreateText(Application.StartupPath & "\invoice.prn")
                    End If

                    ' Two control bytes are written ahead of the first header only; they are not
                    ' repeated on later pages.
                    fileObj.Write(Chr(29) & Chr(15))
                    fileObj.WriteLine("")
                    fileObj.WriteLine("")

                    ' The title is centred on column 66: a 10-character name gets 66 - 5 = 61
                    ' leading spaces.
                    fileObj.WriteLine(Space(66 - CInt(Len(Trim(UCase(objConfiguration.DataViewerSelectionName))) / 2)) & UCase(objConfiguration.DataViewerSelectionName))
                    fileObj.WriteLine("")
                    fileObj.WriteLine("Page: " & Trim(CType(intPageNo, String)))
                    fileObj.WriteLine("")
                    fileObj.WriteLine("Driver: " & Trim(objConfiguration.DriverID) & Space(1) & Trim(objConfiguration.DriverName))
                    fileObj.WriteLine("Date: " & Trim(strCurrentDate))
                    fileObj.WriteLine("Time: " & Trim(strHour) & ":" & Trim(strMinute))
                    fileObj.WriteLine("")
                    fileObj.WriteLine("")

                    Dim ctr3 As Integer
                    Dim ctr2 As Integer
                    Dim col As System.Data.DataColumn

                    ' For each column, arrColumns holds the name, the type name and the print
                    ' width as a string. The width starts at the header length, and
                    ' SetMaxWidthValues then widens it to the longest value.
                    ctr3 = dsDataSet.Tables("tblSchema").Columns.Count - 1
                    Dim arrColumns(ctr3, 3) As String
                    ctr = 0
                    For Each col In dsDataSet.Tables("tblSchema").Columns
                        arrColumns(ctr, 0) = col.ColumnName
                        arrColumns(ctr, 1) = col.DataType.Name
                        arrColumns(ctr, 2) = Trim(Len(col.ColumnName))
                        ctr = ctr + 1
                    Next
                    SetMaxWidthValues(arrColumns, dsDataSet, "tblSchema")

                    For ctr = 0 To UBound(arrColumns)
                        ' Each cell is padded to its column width plus one separating space. For a
                        ' width of 5, the header Code gets 5 + 1 - 4 = 2 trailing spaces.
                        strLine = strLine & Trim(arrColumns(ctr, 0)) & Space(arrColumns(ctr, 2) + 1 - Len(Trim(arrColumns(ctr, 0))))
                    Next
                    fileObj.WriteLine(strLine)

                    fileObj.WriteLine("")
                    fileObj.WriteLine("")
                    Dim intLines As Integer
                    ' 14 is the number of lines already on the page: eleven header lines, the
                    ' column heading and two blank lines.
                    intLines = 14
                    For ctr = 0 To dsDataSet.Tables("tblSchema").Rows.Count - 1
                        strLine = ""
                        For ctr2 = 0 To UBound(arrColumns)
                            ' Null cells print as a blank padded to the same width, so later
                            ' columns stay aligned.
                            If Not IsDBNull(dsDataSet.Tables("tblSchema").Rows(ctr).Item(ctr2)) Then
                                strLine = strLine & Trim(CType(dsDataSet.Tables("tblSchema").Rows(ctr).Item(ctr2), String)) & Space(arrColumns(ctr2, 2) + 1 - Len(Trim(CType(dsDataSet.Tables("tblSchema").Rows(ctr).Item(ctr2), String))))
                            Else
                                strLine = strLine & " " & Space(arrColumns(ctr2, 2) + 1 - Len(" "))
                            End If
                        Next

                        fileObj.WriteLine(strLine)
                        ' intLines is the page line count before this row's increment. The first
                        ' page takes rows at counts 14 to 56, which is 43 rows. After the reset to
                        ' 14 plus the increment below, later pages take 42 rows. No break is
                        ' written after the last row, so no page holds only headers.
                        If intLines > 55 Then
                            If ctr < dsDataSet.Tables("tblSchema").Rows.Count - 1 Then
                                intPageCounter = intPageCounter + 1
                                ' A form feed (ASCII 12) starts the next page. It is followed by
                                ' the same header block, with the next page number and the column
                                ' headings.
                                fileObj.Write(Chr(12))
                                fileObj.WriteLine("")
                                fileObj.WriteLine("")
                                fileObj.WriteLine(Space(66 - CInt(Len(Trim(UCase(objConfiguration.DataViewerSelectionName))) / 2)) & UCase(objConfiguration.DataViewerSelectionName))
                                fileObj.WriteLine("")
                                fileObj.WriteLine("Page: " & Trim(CType(intPageCounter, String)))
                                fileObj.WriteLine("")
                                fileObj.WriteLine("Driver: " & Trim(objConfiguration.DriverID))
                                fileObj.WriteLine("Date: " & Trim(strCurrentDate))
                                fileObj.WriteLine("Time: " & Trim(strHour) & ":" & Trim(strMinute))
                                fileObj.WriteLine("")
                                fileObj.WriteLine("")
                                strLine = ""

                                For ctr2 = 0 To UBound(arrColumns)
                                    strLine = strLine & Trim(arrColumns(ctr2, 0)) & Space(arrColumns(ctr2, 2) + 1 - Len(Trim(arrColumns(ctr2, 0))))
                                Next
                                fileObj.WriteLine(strLine)
                                fileObj.WriteLine("")
                                fileObj.WriteLine("")
                                strLine = ""
                                intLines = 14
                            End If
                        End If
                        intLines = intLines + 1
                    Next
                    ' A final form feed and ASCII 26 end the file before it is closed and sent.
                    fileObj.WriteLine(Chr(12))
                    fileObj.WriteLine(Chr(26))
                    fileObj.Close()
                    Dim strPrinterName As String = ""
                    strPrinterName = objConfiguration.PrinterName
                    ' Meter type 2 routes the file through the meter interface along with the
                    ' configured extra character. Every other type sends it raw to the configured
                    ' printer name.
                    If Not objConfiguration.MeterType = 2 Then
                        clsRawPrint.SendFileToPrinter(strPrinterName, (Application.StartupPath & "\invoice.prn"))
                    Else
                        clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", objConfiguration.PrintExtraLCCharacter.Trim)
                    End If
                   
                End If
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Data View Print: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        Finally
            ' Releases the file if an error occurred while it was still open.
            If fileObj IsNot Nothing Then fileObj.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Scans every row and column and raises each width entry in arrColumns to the longest trimmed
    ''' value. Nulls count as 0, and widths are stored back as strings. Items are read by index, so
    ''' arrColumns must list columns in the table's own order, which PrintReport ensures by filling
    ''' it from Columns.
    ''' </summary>
    Private Sub SetMaxWidthValues(ByRef arrColumns As Array, ByVal dsData As DataSet, ByVal strTableName As String)
        Try
            Dim ctr As Integer
            Dim ctr2 As Integer
            Dim intLen As Integer

            For ctr = 0 To dsData.Tables(strTableName).Rows.Count - 1
                For ctr2 = 0 To UBound(arrColumns)
                    If Not IsDBNull(dsData.Tables(strTableName).Rows(ctr).Item(ctr2)) Then
                        intLen = Len(Trim(dsData.Tables(strTableName).Rows(ctr).Item(ctr2)))
                    Else
                        intLen = 0
                    End If
                   
                    If intLen > CInt(arrColumns(ctr2, 2)) Then arrColumns(ctr2, 2) = Trim(CType(intLen, String))
                Next
            Next
        Catch exp As Exception
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Data View Print: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        End Try
    End Sub

    ''' <summary>
    ''' Only logs a close failure; no message is shown.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Me.Close()
        Catch exp As Exception
            WriteLog("Data View Print: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the log for the current day under ETLogs, creating the folder if needed. Slashes in
    ''' the short date are replaced with underscores so the date can be used in a file name. An
    ''' existing file is appended to; otherwise a new one is created.
    ''' </summary>
    Public Sub OpenFile()
        Dim strFile As String
        Try
            If Not System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            strFile = Application.StartupPath & "\ETLogs\ETLogs-" & Microsoft.VisualBasic.Strings.Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If System.IO.File.Exists(strFile) Then
                fileStream = New System.IO.FileStream(strFile, IO.FileMode.Append, IO.FileAccess.Write)
            Else
                fileStream = New System.IO.FileStream(strFile, IO.FileMode.Create, IO.FileAccess.Write)
            End If
            streamWriter = New System.IO.StreamWriter(fileStream)
        Catch exp As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the log, writes one timestamped entry plus a separator line, then closes it, so no
    ''' handle stays open between entries. Failures are shown in a message box rather than thrown,
    ''' so logging errors do not propagate into the caller's own Catch block.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch exp As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Must follow OpenFile, whose shared streams it closes.
    ''' </summary>
    Public Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch exp As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the exception's stack trace with file information and reads the line number of its
    ''' last frame. That frame is the outermost method the exception passed through, usually the one
    ''' whose Catch called this. The result is 0 when no line information is available, and the
    ''' fixed text if reading the trace fails.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim line As Integer
            Dim trace = New Diagnostics.StackTrace(ex1, True)
            Dim firstFrame = trace.GetFrame(trace.FrameCount - 1)
            line = firstFrame.GetFileLineNumber()
            Return Convert.ToString(line)
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function


End Class
