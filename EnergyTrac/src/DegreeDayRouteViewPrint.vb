' Shows route data as a master-detail grid and prints a route list from it. On load, the form
' links each table of the supplied dataset to the table before it on their intKey columns, binds
' the table named "Table" to the grid and expands the master rows. Print asks whether to include
' delivery addresses and special instructions. When the configured DevExpressReports value is "Y",
' it prints a DevExpress report and exports it to invoice.pdf. Otherwise it builds a fixed-width
' text file, invoice.prn, from tblRoutePrint, sizing the columns with SetMaxWidthValues, and sends
' that file to the printer or the meter interface. Errors are shown and appended to a daily log
' through OpenFile, WriteLog and CloseFile, which share the two Shared stream fields.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports RenroRia
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid

Public Class DegreeDayRouteViewPrint
    Inherits _Base

#Region "Class Data Members"
    ''' <summary>
    ''' Shared by every instance of the form. OpenFile assigns both streams, WriteLog writes through
    ''' them and CloseFile closes them, so they are only usable between an OpenFile call and the
    ''' next CloseFile.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    Private dtGetRouteView As DataTable
    Private dsGetRouteViewMD As New DataSet
    ''' <summary>
    ''' Fetches the route data for printing and is disposed when the form closes.
    ''' </summary>
    Private objBeginDayProcedure As New clsBeginDayProcedure
    ''' <summary>
    ''' Passed, together with ChrRouteOrder, to both fetch methods and to both report constructors.
    ''' </summary>
    Private intWillCall As Integer
    Private ChrRouteOrder As Integer
    ''' <summary>
    ''' Filled by reference by the fetch methods, and used as the message of the exception thrown
    ''' when a fetch returns False.
    ''' </summary>
    Private strErrMsg As String = ""
#End Region

#Region "Class Properties"
    Public Property willcall() As Integer
        Get
            Return intWillCall
        End Get
        Set(ByVal value As Integer)
            intWillCall = value
        End Set
    End Property

    ''' <summary>
    ''' Exposed as String but stored in an Integer, so VB converts on every access. Setting "2"
    ''' stores 2, and reading gives back "2"; setting non-numeric text throws an
    ''' InvalidCastException.
    ''' </summary>
    Public Property RouteOrder() As String
        Get
            Return (ChrRouteOrder)
        End Get
        Set(ByVal value As String)
            ChrRouteOrder = value
        End Set
    End Property

    Public Property tblGetRouteView() As DataTable
        Get
            Return dtGetRouteView
        End Get
        Set(ByVal value As DataTable)
            dtGetRouteView = value
        End Set
    End Property

    ''' <summary>
    ''' Must be filled before the form loads. Load expects a table named "Table", and every table
    ''' needs an intKey column to take part in the relations.
    ''' </summary>
    Public Property dsGetRouteViewMasterDetail() As DataSet
        Get
            Return dsGetRouteViewMD
        End Get
        Set(ByVal value As DataSet)
            dsGetRouteViewMD = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Releases the fetch object whenever the form closes, including when btnClose calls Close.
    ''' </summary>
    Private Sub DegreeDayRouteViewPrint_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If objBeginDayProcedure IsNot Nothing Then
            objBeginDayProcedure.Dispose()
        End If
    End Sub

    'Add shortcut keys for toolbar buttons
    Private Sub DegreeDayRouteViewPrint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The shortcut keys work only when they are enabled in the configuration, matching the
        ' caption prefixes that Load adds.
        If objConfiguration.ShowShortCutKey = True Then
            If e.KeyCode = Keys.Escape Then
                btnClose.PerformClick()
            End If
            If e.KeyCode = Keys.F4 Then
                btnPrint.PerformClick()
            End If
            If e.KeyCode = Keys.F1 Then
                btnHelp.PerformClick()
            End If
        End If
    End Sub

    Private Sub DegreeDayRouteViewPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If objConfiguration.ShowShortCutKey = True Then
                ' The Contains check keeps a prefix from being added twice if Load runs again on
                ' the same captions.
                If Not btnPrint.Caption.Contains("F4 - ") Then
                    btnPrint.Caption = "F4 - " & btnPrint.Caption
                End If

                If Not btnClose.Caption.Contains("Esc - ") Then
                    btnClose.Caption = "Esc - " & btnClose.Caption
                End If

                If Not btnHelp.Caption.Contains("F1 - ") Then
                    btnHelp.Caption = "F1 - " & btnHelp.Caption
                End If
            End If

            ' Clears the existing relations first, so that re-adding relations with the same names
            ' on a later load does not fail.
            dsGetRouteViewMasterDetail.Relations.Clear()

            'The below code is to dynamically assign the table name based on the relation.
            For i As Integer = 1 To dsGetRouteViewMasterDetail.Tables.Count - 1
                ' Chains each table i to table i-1 on intKey. With tables 0, 1 and 2 this gives
                ' the relations 0→1 and 1→2. An empty child table gets a relation named by its
                ' index (for example "1"); a child with rows gets the name "Route Information". A
                ' dataset with a single table adds no relations.
                If dsGetRouteViewMasterDetail.Tables(i).Rows.Count <= 0 Then
                    dsGetRouteViewMasterDetail.Relations.Add(i, Me.dsGetRouteViewMasterDetail.Tables(i - 1).Columns.Item("intKey"), Me.dsGetRouteViewMasterDetail.Tables(i).Columns.Item("intKey"))
                Else
                    dsGetRouteViewMasterDetail.Relations.Add("Route Information", Me.dsGetRouteViewMasterDetail.Tables(i - 1).Columns.Item("intKey"), Me.dsGetRouteViewMasterDetail.Tables(i).Columns.Item("intKey"))
                End If
            Next

            ' Only the table named "Table" is bound; the related tables appear as detail levels
            ' through the relations built above. If it has no intKey column, the next line throws
            ' and the Catch below reports the error.
            grdDegreeDayRoute.DataSource = dsGetRouteViewMasterDetail.Tables("Table")
            grvDegreeDayRoute.Columns("intKey").Visible = False
            grvDegreeDayRoute.BestFitColumns()
            ' Auto width is turned off after BestFitColumns so that the best-fit widths stay and
            ' are not stretched to the grid width.
            grvDegreeDayRoute.OptionsView.ColumnAutoWidth = False
            For i As Integer = 0 To grvDegreeDayRoute.RowCount
                ' Each expansion raises MasterRowExpanded, which styles the detail view of that
                ' row.
                grvDegreeDayRoute.ExpandMasterRow(i)
            Next
        Catch Ex As Exception
            ' Errors during loading are shown to the user and logged, and the form stays open.
            MessageBox.Show(Ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route print: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub

    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Try
            ' PrintDegreeDayRoute catches its own exceptions, so control normally returns here and
            ' the cursor is reset.
            Me.Cursor = Cursors.WaitCursor
            PrintDegreeDayRoute()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route print: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Cursor = Cursors.WaitCursor
        Try
            ' Close raises FormClosing, which disposes the fetch object. A failure is only logged.
            Me.Close()
        Catch Ex As Exception
            WriteLog("Degree Day Route print: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
        Me.Cursor = Cursors.Default
    End Sub

#Region "Print RouteListing"
    ''' <summary>
    ''' Picks a fetch method from the user's answer, then prints with either a DevExpress report or
    ''' a raw text file, depending on configuration. Every failure, including a fetch returning
    ''' False, ends in the single Catch at the end, which shows the error and logs it.
    ''' </summary>
    Public Sub PrintDegreeDayRoute()
        Dim dsRoute As New DataSet
        ' Holds the empty copy of tblRoutePrint that is stored back into the dataset as
        ' tblSchemaPrint.
        Dim dt As DataTable
        Try
            If objConfiguration.DevExpressReports = "Y" Then
                Dim blnDeliveryAddresses As Boolean = False

                ' The flag is True when the user answers No, that is, when addresses and
                ' instructions are left out. That case selects GetRouteViewNoDS; a Yes answer
                ' selects GetRouteViewDS.
                blnDeliveryAddresses = MessageBox.Show("Do you want to print delivery addresses" & vbCrLf & "and special instructions?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No
                If blnDeliveryAddresses = True Then
                    ' The fetch fills dsRoute and strErrMsg by reference. A False result becomes
                    ' an exception, so the outer Catch shows and logs the message.
                    If objBeginDayProcedure.GetRouteViewNoDS(willcall, objConfiguration.HostType, RouteOrder, dsRoute, strErrMsg) = False Then
                        Throw (New Exception(strErrMsg))
                    End If

                    Dim rpt As RouteList
                    ' The report is built from willcall and RouteOrder only; dsRoute is not passed
                    ' to it.
                    rpt = New RouteList(willcall, RouteOrder)

                    ' The same invoice.pdf in the startup folder is overwritten on every print.
                    Dim strFileName As String = Application.StartupPath & "\invoice.pdf"
                    rpt.Landscape = True
                    ' Setting UseLandscape to False stops the printer's default orientation from
                    ' overriding the report, so the report's own Landscape value of True is used.
                    rpt.DefaultPrinterSettingsUsing.UseLandscape = False

                    ' The document is created once, before both the PDF export and the print that
                    ' use it.
                    rpt.CreateDocument()

                    ' Produces a compressed PDF with low JPEG quality, leaves Tahoma and Courier
                    ' New unembedded, and records "Energy Trac" as the producing application.
                    With rpt.ExportOptions.Pdf
                        .Compressed = True
                        .ImageQuality = PdfJpegImageQuality.Low
                        .NeverEmbeddedFonts = "Tahoma;Courier New"
                        .DocumentOptions.Application = "Energy Trac"
                    End With

                    rpt.ExportToPdf(strFileName)

                    ' Turns off the status dialog and the margins warning, so printing goes
                    ' straight to the configured printer without prompts.
                    rpt.ShowPrintStatusDialog = False
                    rpt.PrintingSystem.ShowMarginsWarning = False
                    rpt.Print(objConfiguration.PrinterName)

                    ' Rebuilds tblSchemaPrint as an empty, structure-only copy of tblRoutePrint.
                    ' The old copy is removed first, because adding a second table with the same
                    ' name would throw.
                    If (dsRoute.Tables.Contains("tblSchemaPrint")) Then
                        dsRoute.Tables.Remove("tblSchemaPrint")
                    End If

                    dt = dsRoute.Tables("tblRoutePrint").Clone()
                    dt.TableName = "tblSchemaPrint"
                    dsRoute.Tables.Add(dt)
                Else
                    ' A Yes answer uses the fetch with addresses and the routeviewReportDs report;
                    ' the other steps match the branch above.
                    If objBeginDayProcedure.GetRouteViewDS(willcall, objConfiguration.HostType, RouteOrder, dsRoute, strErrMsg) = False Then
                        Throw (New Exception(strErrMsg))
                    End If

                    Dim rpt As routeviewReportDs
                    rpt = New routeviewReportDs(willcall, RouteOrder)

                    Dim strFileName As String = Application.StartupPath & "\invoice.pdf"
                    rpt.Landscape = True
                    rpt.DefaultPrinterSettingsUsing.UseLandscape = False

                    rpt.CreateDocument()

                    With rpt.ExportOptions.Pdf
                        .Compressed = True
                        .ImageQuality = PdfJpegImageQuality.Low
                        .NeverEmbeddedFonts = "Tahoma;Courier New"
                        .DocumentOptions.Application = "Energy Trac"
                    End With

                    rpt.ExportToPdf(strFileName)

                    rpt.ShowPrintStatusDialog = False
                    rpt.PrintingSystem.ShowMarginsWarning = False
                    rpt.Print(objConfiguration.PrinterName)

                    If (dsRoute.Tables.Contains("tblSchemaPrint")) Then
                        dsRoute.Tables.Remove("tblSchemaPrint")
                    End If

                    dt = dsRoute.Tables("tblRoutePrint").Clone()
                    dt.TableName = "tblSchemaPrint"
                    dsRoute.Tables.Add(dt)
                End If
            Else
                Dim blnDeliveryAddresses As Boolean = False

                blnDeliveryAddresses = MessageBox.Show("Do you want to print delivery addresses" & vbCrLf & "and special instructions?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No
                If blnDeliveryAddresses = True Then
                    If objBeginDayProcedure.GetRouteViewNoDS(willcall, objConfiguration.HostType, RouteOrder, dsRoute, strErrMsg) = False Then
                        Throw (New Exception(strErrMsg))
                    End If

                    ' In the text-file path, tblSchemaPrint supplies the column names and types
                    ' that head the printout.
                    If dsRoute.Tables.Contains("tblSchemaPrint") Then
                        dsRoute.Tables.Remove("tblSchemaPrint")
                    End If

                    dt = dsRoute.Tables("tblRoutePrint").Clone()
                    dt.TableName = "tblSchemaPrint"
                    dsRoute.Tables.Add(dt)
                Else
                    If objBeginDayProcedure.GetRouteViewDS(willcall, objConfiguration.HostType, RouteOrder, dsRoute, strErrMsg) = False Then
                        Throw (New Exception(strErrMsg))
                    End If

                    If dsRoute.Tables.Contains("tblSchemaPrint") Then
                        dsRoute.Tables.Remove("tblSchemaPrint")
                    End If

                    dt = dsRoute.Tables("tblRoutePrint").Clone()
                    dt.TableName = "tblSchemaPrint"
                    dsRoute.Tables.Add(dt)

                End If
                ' The file is built and sent only when there are rows.
                If dsRoute.Tables("tblRoutePrint").Rows.Count > 0 Then

                    '''''create file for printing in ROUTE LIST
                    Dim i As Integer = 1
                    ' Collects one output line at a time: first the column heading, then each data
                    ' row.
                    Dim strInvoice As String = ""
                    Dim intPage As Integer = 1

                    Dim dtNow As Date = Date.Now
                    ' Month and day are not zero-padded, so month 3 and day 7 give "3/7/" followed
                    ' by the year.
                    Dim strPrintDate As String = Trim(dtNow.Month) & "/" & Trim(dtNow.Day) & "/" & Trim(dtNow.Year)
                    Dim strprintHour As String
                    ' Pads the 24-hour value to two digits, so 9 becomes "09". The minutes below
                    ' are padded the same way.
                    If Len(Trim(dtNow.Hour)) = 1 Then
                        strprintHour = "0" & Trim(dtNow.Hour)
                    Else
                        strprintHour = Trim(dtNow.Hour)
                    End If
                    Dim strprintminutes As String
                    If Len(Trim(dtNow.Minute)) = 1 Then
                        strprintminutes = "0" & Trim(dtNow.Minute)
                    Else
                        strprintminutes = Trim(dtNow.Minute)
                    End If

                    Dim oWrite As StreamWriter
                    ' Whenever a file from an earlier print exists, it is deleted first, so each
                    ' print starts with an empty invoice.prn.
                    If Not File.Exists(Application.StartupPath & "\invoice.prn") Then
                        oWrite = File.CreateText(Application.StartupPath & "\invoice.prn")
                    Else
                        File.Delete(Application.StartupPath & "\invoice.prn")
                        oWrite = File.CreateText(Application.StartupPath & "\invoice.prn")
                    End If
                    ' A two-character control prefix opens the stream, ahead of the first page
                    ' header.
                    oWrite.Write(Chr(29) + Chr(15))
                    oWrite.WriteLine("")
                    oWrite.WriteLine("")
                    ' Centres the title around column 66: 66 - CInt(10 / 2) gives 61 spaces, so
                    ' "ROUTE LIST" takes columns 62 to 71.
                    oWrite.WriteLine(Space(66 - CInt(Len(Trim("ROUTE LIST")) / 2)) & "ROUTE LIST")
                    oWrite.WriteLine("")
                    oWrite.WriteLine("Page: " & Trim(intPage))
                    oWrite.WriteLine("")
                    ' Only the first page header shows the driver's name next to the driver ID.
                    oWrite.WriteLine("Driver: " & Trim(objConfiguration.DriverID) & Space(1) & Trim(objConfiguration.DriverName))
                    oWrite.WriteLine("Date: " & Trim(strPrintDate))
                    oWrite.WriteLine("Time: " & Trim(strprintHour) & ":" & Trim(strprintminutes))
                    oWrite.WriteLine("")
                    oWrite.WriteLine("")

                    ''''create a schema into an array and fill the value and spaces between heading and lengths
                    Dim intColumnCount As Integer = dsRoute.Tables("tblRoutePrint").Columns.Count - 1
                    Dim x As Integer
                    ' VB array bounds are upper bounds, so there is one row per column of
                    ' tblRoutePrint. Slot 0 holds the name, slot 1 the type name and slot 2 the
                    ' width as a string.
                    Dim arrcolumns(intColumnCount, 3) As String  'array of column name, type, max length 
                    x = 0
                    ' Iterates the clone, which has the same columns in the same order as
                    ' tblRoutePrint, so array row x matches column x. Each width starts at the
                    ' heading length; for example, "Name" starts at "4".
                    For Each dc As DataColumn In dsRoute.Tables("tblSchemaPrint").Columns

                        arrcolumns(x, 0) = dc.ColumnName
                        arrcolumns(x, 1) = dc.DataType.Name
                        arrcolumns(x, 2) = Trim(Len(dc.ColumnName))

                        x = x + 1
                    Next
                    ' Widens each column to its longest trimmed value in tblRoutePrint.
                    SetMaxWidthValues(arrcolumns, dsRoute, "tblRoutePrint")

                    '''''to create the fields schema
                    For x = 0 To UBound(arrcolumns)
                        ' Pads each name to its width plus one space. A name "Gal" with width 6 is
                        ' followed by 4 spaces, so columns are always at least one space apart.
                        strInvoice = strInvoice & Trim(arrcolumns(x, 0)) & Space(CInt(arrcolumns(x, 2) + 1 - Len(Trim(arrcolumns(x, 0)))))
                    Next
                    ' The heading is skipped when the trimmed heading is exactly "DetailLine" in
                    ' any case, as happens when that is the table's only column.
                    If Not UCase(Trim(strInvoice)) = "DETAILLINE" Then
                        oWrite.WriteLine(strInvoice)
                    End If
                    oWrite.WriteLine("")
                    oWrite.WriteLine("")
                    ''''end of creating fields schema

                    Dim intPageCounter As Integer

                    ' 14 counts the header lines already written: 11 lines of page header plus the
                    ' column heading and its two blank lines. A page break follows the row written
                    ' while the counter is above 55, so the first page holds 43 rows. After a
                    ' break the counter restarts at 14 and is then incremented, so later pages
                    ' hold 42 rows each.
                    intPageCounter = 14 'to determine next page
                    For row As Integer = 0 To dsRoute.Tables("tblRoutePrint").Rows.Count - 1
                        strInvoice = ""
                        For y As Integer = 0 To UBound(arrcolumns)
                            ' Cells are read by position y, so this relies on the array rows
                            ' following the column order of tblRoutePrint. Each value is padded to
                            ' its width plus one.
                            If Not IsDBNull(dsRoute.Tables("tblRoutePrint").Rows(row).Item(y)) Then
                                strInvoice = strInvoice & Trim(CStr(dsRoute.Tables("tblRoutePrint").Rows(row).Item(y))) & Space(CInt(arrcolumns(y, 2) + 1 - Len(Trim(CStr(dsRoute.Tables("tblRoutePrint").Rows(row).Item(y))))))
                            Else
                                ' A DBNull cell prints as a blank of width + 1 characters: one
                                ' space plus Space(width).
                                strInvoice = strInvoice & " " & Space(CInt(arrcolumns(y, 2) + 1 - Len(" ")))
                            End If
                        Next

                        oWrite.WriteLine(strInvoice)

                        If intPageCounter > 55 Then
                            ' No new page is started after the last row, so the output never ends
                            ' with a page that has only a header.
                            If row < dsRoute.Tables("tblRoutePrint").Rows.Count - 1 Then ''''new page
                                ''''create another page
                                intPage = intPage + 1
                                ' Chr(12) is the ASCII form feed; it ends the current page before
                                ' the next header is written.
                                oWrite.Write(Chr(12))
                                oWrite.WriteLine("")
                                oWrite.WriteLine("")
                                oWrite.WriteLine(Space(66 - CInt(Len(Trim("ROUTE LIST")) / 2)) & "ROUTE LIST")
                                oWrite.WriteLine("")
                                oWrite.WriteLine("Page: " & Trim(intPage))
                                oWrite.WriteLine("")
                                ' Headers on continuation pages show the driver ID without the
                                ' name.
                                oWrite.WriteLine("Driver: " & Trim(objConfiguration.DriverID))
                                oWrite.WriteLine("Date: " & Trim(strPrintDate))
                                oWrite.WriteLine("Time: " & Trim(strprintHour) & ":" & Trim(strprintminutes))
                                oWrite.WriteLine("")
                                oWrite.WriteLine("")

                                ''''''''add the fields schema
                                strInvoice = ""
                                For x = 0 To UBound(arrcolumns)
                                    strInvoice = strInvoice & Trim(arrcolumns(x, 0)) & Space(CInt(arrcolumns(x, 2) + 1 - Len(Trim(arrcolumns(x, 0)))))
                                Next
                                If Not UCase(Trim(strInvoice)) = "DETAILLINE" Then
                                    oWrite.WriteLine(strInvoice)
                                End If
                                oWrite.WriteLine("")
                                oWrite.WriteLine("")
                                strInvoice = ""
                                intPageCounter = 14
                            End If
                        End If
                        intPageCounter = intPageCounter + 1

                    Next row
                    ' A form feed ends the last page, and Chr(26) is written as the final line.
                    oWrite.Write(Chr(12))
                    oWrite.WriteLine(Chr(26))
                    ' The writer is closed, which flushes the file, before the file is handed to
                    ' the printer or the meter interface.
                    oWrite.Close()

                    ' When MeterType is 2 the file goes through the meter interface with the
                    ' configured extra character. Any other value sends it raw to the configured
                    ' printer.
                    If Not objConfiguration.MeterType = 2 Then
                        clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, Application.StartupPath & "\invoice.prn")
                    Else
                        clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", objConfiguration.PrintExtraLCCharacter.Trim)
                    End If
                End If
            End If
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route print: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub
#End Region

#Region "Set Max print value in an array"
    ''' <summary>
    ''' Widens the stored width strings in place, comparing them through CInt. For example, a column
    ''' headed "Gal" (width "3") with values "12.5" and "100.25" ends at "6", and DBNull counts as
    ''' length 0. Cells are read by position for every array row, so the table needs at least as
    ''' many columns as the array has rows. On an error, the widths found so far are kept, and the
    ''' error is shown and logged.
    ''' </summary>
    Public Sub SetMaxWidthValues(ByRef arrColumns As Array, ByVal dsData As DataSet, ByVal strTableName As String)
        Try
            Dim intLen As Integer

            For r As Integer = 0 To dsData.Tables(strTableName).Rows.Count - 1
                For c As Integer = 0 To UBound(arrColumns)
                    If Not IsDBNull(dsData.Tables(strTableName).Rows(r).Item(c)) Then
                        intLen = Len(Trim(CStr(dsData.Tables(strTableName).Rows(r).Item(c))))
                    Else
                        intLen = 0
                    End If

                    If intLen > CInt(arrColumns(c, 2)) Then   '''' value is longer so change the length of column
                        arrColumns(c, 2) = Trim(CStr(intLen))
                    End If
                Next c
            Next r
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Degree Day Route print: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub
#End Region

    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens a fixed topic in the help file that sits under the application's startup
            ' folder.
            System.Windows.Forms.Help.ShowHelp(Me, System.Windows.Forms.Application.StartupPath & "\HelpFiles\ETHelp.chm", "etddrteselect.htm")
        Catch Ex As Exception
            WriteLog("Degree Day Route print: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub

    Private Sub grvDegreeDayRoute_MasterRowExpanded(ByVal sender As Object, ByVal e As CustomMasterRowEventArgs) Handles grvDegreeDayRoute.MasterRowExpanded
        Try
            ' Styles the first detail level of the expanded row: it hides the second column, fits
            ' columns to the width and hides the headers. If no detail view exists, CType yields
            ' Nothing and the NullReferenceException that follows is only logged.
            CType(grvDegreeDayRoute.GetDetailView(e.RowHandle, 0), GridView).Columns(1).Visible = False
            CType(grvDegreeDayRoute.GetDetailView(e.RowHandle, 0), GridView).OptionsView.ColumnAutoWidth = True
            CType(grvDegreeDayRoute.GetDetailView(e.RowHandle, 0), GridView).OptionsView.ShowColumnHeaders = False
        Catch Ex As Exception
            WriteLog("Degree Day Route print: Error Message:" & Ex.Message & "Error Description :" & Ex.StackTrace & " Line No: " & FindLineNumber(Ex))
        End Try
    End Sub

#Region "Error Logging Functions"
    ''Open a file for writing error log
    Public Sub OpenFile()
        Dim strFilePath As String
        Try
            ' Writes one log file per day in the ETLogs folder, named from the short date with "/"
            ' replaced by "_". An existing file is appended to; otherwise a new one is created.
            If Not Directory.Exists(Application.StartupPath & "\ETLogs") Then
                Directory.CreateDirectory(Application.StartupPath + "\ETLogs")
            End If
            strFilePath = Application.StartupPath & "\ETLogs\ETLogs-" & Replace((Now.ToShortDateString.Trim), "/", "_") & ".log"

            If File.Exists(strFilePath) Then
                fileStream = New FileStream(strFilePath, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFilePath, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
            Return
        Catch ex As Exception
            ' On failure the Shared stream fields keep their previous values, and the message is
            ' shown instead.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End Try
    End Sub

    ''Write to a file
    Public Sub WriteLog(ByVal strComments As String)
        Try
            ' Each entry opens, writes and closes the file, so the log is never held open between
            ' entries. An entry is a timestamped line followed by a separator line.
            OpenFile()
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''Close a file
    Public Sub CloseFile()
        Try
            ' The writer is closed first so that its buffered text is flushed before the
            ' underlying stream is closed.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            ' Takes the last frame of the exception's trace, which is the outermost method the
            ' exception passed through. Without debug symbols the line number is 0. If the trace
            ' has no frames, GetFrame returns Nothing, and the resulting exception yields the
            ' fallback text.
            Dim trace2 = New StackTrace(ex1, True)
            Dim frame = trace2.GetFrame(trace2.FrameCount - 1)
            Dim line = frame.GetFileLineNumber()
            Return Convert.ToString(line)
        Catch ex2 As Exception
            Return "Line Number not found."
        End Try
    End Function
#End Region

End Class
