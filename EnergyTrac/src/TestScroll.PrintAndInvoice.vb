Imports RenroRia
Imports System.IO

''' <summary>
''' The route view's Print and Invoice Customer buttons, as the customer route screen
''' (CustomerRoute) has them: the route customer is the one this view was opened for.
''' </summary>
Partial Public Class TestScroll

    Private ReadOnly Property strHostName() As String
        Get
            ' This value is passed as the first argument to the report constructor when DevExpress
            ' reports are on.
            Return objConfiguration.HostType
        End Get
    End Property

    ''' <summary>
    ''' This property and strRouteCustomerID both return RouteDirectCustomer, so the report receives
    ''' the same value in both customer arguments.
    ''' </summary>
    Private ReadOnly Property strCustomerID() As String
        Get
            Return objConfiguration.RouteDirectCustomer
        End Get
    End Property

    Private ReadOnly Property strRouteCustomerID() As String
        Get
            Return objConfiguration.RouteDirectCustomer
        End Get
    End Property

    ''' <summary>
    ''' The route grid is printed in one of two ways. One builds a DevExpress report that is
    ''' exported to invoice.pdf and then printed. The other writes a fixed-width text file,
    ''' invoice.prn, which is sent raw to the printer or through the meter interface. Nothing
    ''' happens when a route is selected or the grid is empty, or when the user declines the
    ''' page-count prompt.
    ''' </summary>
    Private Sub btnPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Dim strHour As String
        Dim strMinute As String
        Dim arrCustomerRouteInfo(,) As String
        Dim intColumnCount As Integer
        Dim intDisplayLineCount As Integer
        Dim strDisplayString As String
        Dim intLoop As Integer
        Dim intRowLoop As Integer
        Dim oColumn As DataColumn
        Dim intloop12 As Integer
        Dim objstreamwriter As StreamWriter
        Dim objExportPDFOptions As DevExpress.XtraPrinting.PdfExportOptions
        Dim currentDateTime As String

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Exit Sub inside Try still runs Finally, so the wait cursor is reset on this early
            ' exit too.
            If Startup.objConfiguration.RouteSelected = True Then Exit Sub
            If dsCustomerTankInfo.Tables("CustomerTankInfo").Rows.Count > 0 Then
                ' The page estimate is the row count divided by 55, rounded. For example, 20 rows
                ' give 0.36, which rounds to 0 and is then raised to 1 by the next line. 110 rows
                ' give 2.
                intCurrentTotalPages = Math.Round(dsCustomerTankInfo.Tables("CustomerTankInfo").Rows.Count / 55)
                If intCurrentTotalPages = 0 Then intCurrentTotalPages = 1
                If MessageBox.Show("You have chosen to print the report of approximately " & Trim(intCurrentTotalPages) & " pages." & vbNewLine & "Do you want to continue?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    Me.Refresh()
                    intDisplayLineCount = 1
                    strDisplayString = ""
                    intloop12 = 1
                    ' Only "Y" selects the DevExpress report. Any other value falls through to the
                    ' text-file path.
                    If Startup.objConfiguration.DevExpressReports = "Y" Then
                        Dim objCustomerRouteReport As New ViewCustomerRouteReport(strHostName, strCustomerID, strRouteCustomerID)
                        Dim fileName As String = Application.StartupPath + "\invoice.pdf"
                        ' Compression, low JPEG quality and non-embedded Tahoma and Courier New
                        ' all reduce the size of invoice.pdf.
                        objExportPDFOptions = objCustomerRouteReport.ExportOptions.Pdf
                        objExportPDFOptions.Compressed = True
                        objExportPDFOptions.ImageQuality = DevExpress.XtraPrinting.PdfJpegImageQuality.Low
                        objExportPDFOptions.NeverEmbeddedFonts = "Tahoma;Courier New"
                        objExportPDFOptions.DocumentOptions.Application = "Energy Trac"
                        objCustomerRouteReport.ExportToPdf(fileName)
                        ' The print status dialog and the margins warning are turned off, so Print
                        ' sends the report straight to the configured printer without prompts.
                        objCustomerRouteReport.ShowPrintStatusDialog = False
                        objCustomerRouteReport.PrintingSystem.ShowMarginsWarning = False
                        objCustomerRouteReport.Print(Startup.objConfiguration.PrinterName)
                    Else
                        Dim dtNow As Date = Date.Now
                        ' The month and day are not zero-padded, while the hour and minute below
                        ' are padded to two digits, for example 9 becomes "09".
                        currentDateTime = Trim(dtNow.Month) + "/" + Trim(dtNow.Day) + "/" + Trim(dtNow.Year)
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
                        ' An existing invoice.prn is deleted first, so each print starts from an
                        ' empty file.
                        If Not File.Exists(Application.StartupPath & "\invoice.prn") Then
                            objstreamwriter = File.CreateText(Application.StartupPath & "\invoice.prn")
                        Else
                            File.Delete(Application.StartupPath & "\invoice.prn")
                            objstreamwriter = File.CreateText(Application.StartupPath & "\invoice.prn")
                        End If
                        objstreamwriter.Write(Chr(29) & "" & Chr(15))
                        objstreamwriter.WriteLine("")
                        objstreamwriter.WriteLine("")

                        ' The title is centred on a 132-character line: 66 spaces minus half its
                        ' length. A 20-character title gets 56 spaces of indent.
                        objstreamwriter.WriteLine(Space(66 - CInt(Len(Trim(UCase(Startup.objConfiguration.DataViewerSelectionName))) / 2)) & UCase(Startup.objConfiguration.DataViewerSelectionName))
                        objstreamwriter.WriteLine("")
                        objstreamwriter.WriteLine("Page: " & Trim(intloop12))
                        objstreamwriter.WriteLine("")
                        objstreamwriter.WriteLine("Driver: " & Trim(Startup.objConfiguration.DriverID) & Space(1) & Trim(Startup.objConfiguration.DriverName))
                        objstreamwriter.WriteLine("Date: " & Trim(currentDateTime))
                        objstreamwriter.WriteLine("Time: " & Trim(strHour) & ":" & Trim(strMinute))
                        objstreamwriter.WriteLine("")
                        objstreamwriter.WriteLine("")
                        ' The array has one row per grid column. Slot 0 holds the name, slot 1 the
                        ' data type name and slot 2 the print width as text.
                        intColumnCount = dsCustomerTankInfo.Tables("CustomerTankInfo").Columns.Count - 1
                        ReDim arrCustomerRouteInfo(intColumnCount, 3)
                        intLoop = 0
                        ' Clone copies only the columns, not the rows. Any earlier tblSchema is
                        ' removed because adding a second table with the same name to a DataSet
                        ' throws.
                        dt = dsCustomerTankInfo.Tables("CustomerTankInfo").Clone
                        dt.TableName = "tblSchema"
                        If dsCustomerTankInfo.Tables.Contains("tblSchema") Then
                            dsCustomerTankInfo.Tables.Remove("tblSchema")
                        End If
                        dsCustomerTankInfo.Tables.Add(dt)
                        For Each oColumn In dsCustomerTankInfo.Tables("tblSchema").Columns
                            arrCustomerRouteInfo(intLoop, 0) = oColumn.ColumnName
                            arrCustomerRouteInfo(intLoop, 1) = oColumn.DataType.Name
                            ' The width starts as the header length. SetMaxWidthValues then raises
                            ' it to the longest trimmed value in that column.
                            arrCustomerRouteInfo(intLoop, 2) = Trim(Len(oColumn.ColumnName))
                            intLoop = intLoop + 1
                        Next
                        SetMaxWidthValues(arrCustomerRouteInfo, dsCustomerTankInfo, "CustomerTankInfo")
                        For intLoop = 0 To UBound(arrCustomerRouteInfo)
                            ' Each column is padded to its width plus one space. For example, a
                            ' header "Tank" with width 6 becomes "Tank" followed by 3 spaces, 7
                            ' characters in all.
                            strDisplayString = strDisplayString & Trim(arrCustomerRouteInfo(intLoop, 0)) & Space(CDbl(arrCustomerRouteInfo(intLoop, 2)) + 1 - Len(Trim(arrCustomerRouteInfo(intLoop, 0))))
                        Next
                        objstreamwriter.WriteLine(strDisplayString)
                        objstreamwriter.WriteLine("")
                        objstreamwriter.WriteLine("")
                        ' The 14 lines written above are the page header, so the data lines are
                        ' counted on from there.
                        intDisplayLineCount = 14
                        For intRowLoop = 0 To dsCustomerTankInfo.Tables("CustomerTankInfo").Rows.Count - 1
                            strDisplayString = ""
                            For intLoop = 0 To UBound(arrCustomerRouteInfo)
                                If Not IsDBNull(dsCustomerTankInfo.Tables("CustomerTankInfo").Rows(intRowLoop).Item(intLoop)) Then
                                    ' A cell is written right-trimmed and padded to width plus
                                    ' one. A null cell is written as one space padded to the same
                                    ' width.
                                    strDisplayString = strDisplayString & RTrim(dsCustomerTankInfo.Tables("CustomerTankInfo").Rows(intRowLoop).Item(intLoop)) & Space(CDbl(arrCustomerRouteInfo(intLoop, 2)) + 1 - Len(RTrim(dsCustomerTankInfo.Tables("CustomerTankInfo").Rows(intRowLoop).Item(intLoop))))
                                Else
                                    ' Len(" ") is 1, so a null cell takes exactly width plus one
                                    ' characters, the same as a full cell.
                                    strDisplayString = strDisplayString & " " & Space(CDbl(arrCustomerRouteInfo(intLoop, 2)) + 1 - Len(" "))
                                End If
                            Next
                            objstreamwriter.WriteLine(strDisplayString)
                            ' The count is tested after a row is written and before it is
                            ' incremented. Rows are written at counts 14 through 56, which gives
                            ' 43 rows on the first page. After the reset to 14 and the increment,
                            ' later pages hold 42 rows.
                            If intDisplayLineCount > 55 Then
                                If intRowLoop <= dsCustomerTankInfo.Tables("CustomerTankInfo").Rows.Count - 1 Then
                                    intloop12 = intloop12 + 1
                                    ' A form feed starts the next page, and then the full header
                                    ' block and column headings are repeated, so every page stands
                                    ' on its own.
                                    objstreamwriter.Write(Chr(12))
                                    objstreamwriter.WriteLine("")
                                    objstreamwriter.WriteLine("")
                                    objstreamwriter.WriteLine(Space(66 - CInt(Len(Trim(UCase(Startup.objConfiguration.DataViewerSelectionName))) / 2)) & UCase(Startup.objConfiguration.DataViewerSelectionName))
                                    objstreamwriter.WriteLine("")
                                    objstreamwriter.WriteLine("Page: " & Trim(intloop12))
                                    objstreamwriter.WriteLine("")
                                    objstreamwriter.WriteLine("Driver: " & Trim(Startup.objConfiguration.DriverID))
                                    objstreamwriter.WriteLine("Date: " & Trim(currentDateTime))
                                    objstreamwriter.WriteLine("Time: " & Trim(strHour) & ":" & Trim(strMinute))
                                    objstreamwriter.WriteLine("")
                                    objstreamwriter.WriteLine("")
                                    strDisplayString = ""
                                    For intLoop = 0 To UBound(arrCustomerRouteInfo)
                                        strDisplayString = strDisplayString & Trim(arrCustomerRouteInfo(intLoop, 0)) & Space(CDbl(arrCustomerRouteInfo(intLoop, 2)) + 1 - Len(Trim(arrCustomerRouteInfo(intLoop, 0))))
                                    Next
                                    objstreamwriter.WriteLine(strDisplayString)
                                    objstreamwriter.WriteLine("")
                                    objstreamwriter.WriteLine("")
                                    strDisplayString = ""
                                    ' The count is reset to 14 to match the header just rewritten;
                                    ' the increment below then moves it to 15 for the next row.
                                    intDisplayLineCount = 14
                                End If
                            End If
                            intDisplayLineCount = intDisplayLineCount + 1
                        Next
                        ' The file is closed before it is sent, so all the text is flushed to disk
                        ' first.
                        objstreamwriter.WriteLine(Chr(12))
                        objstreamwriter.WriteLine(Chr(26))
                        objstreamwriter.Close()
                        strPrinterName = Startup.objConfiguration.PrinterName
                        ' MeterType 2 sends the file through the meter interface together with the
                        ' trimmed PrintExtraLCCharacter setting. Every other meter type sends it
                        ' raw to the configured printer.
                        If Startup.objConfiguration.MeterType <> 2 Then
                            clsRawPrint.SendFileToPrinter(strPrinterName, Application.StartupPath & "\invoice.prn")
                        Else
                            clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", Startup.objConfiguration.PrintExtraLCCharacter.Trim)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' The error is shown to the user and also logged with its stack trace and the line
            ' found by FindLineNumber.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Test Scroll: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The array is widened in place: slot 2 of each column is raised to the longest trimmed value
    ''' in that column. For example, header "ID" has width 2 and the values "7" and "1001" raise it
    ''' to 4. A null counts as length 0.
    ''' </summary>
    Private Sub SetMaxWidthValues(ByRef arrColumns As Array, ByVal dsData As DataSet, ByVal strTableName As String)
        'This will set the column width values to the longest characters so it will be used for desired padding.
        Dim intLen As Integer
        Dim intColumnLoop As Integer
        Dim intRowLoop As Integer
        Try
            For intRowLoop = 0 To dsCustomerTankInfo.Tables(strTableName).Rows.Count - 1
                ' The columns come from the array's first dimension, so the array must list the
                ' table's columns in the same order as the row items.
                For intColumnLoop = 0 To UBound(arrColumns)
                    If Not IsDBNull(dsData.Tables(strTableName).Rows(intRowLoop).Item(intColumnLoop)) Then
                        intLen = Len(Trim(dsData.Tables(strTableName).Rows(intRowLoop).Item(intColumnLoop)))
                    Else
                        intLen = 0
                    End If
                    If intLen > CInt(arrColumns(intColumnLoop, 2)) Then
                        ' The width is stored back as text, which the callers turn into a number
                        ' again with CDbl or CInt.
                        arrColumns(intColumnLoop, 2) = Trim(intLen)
                    End If
                Next
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Test Scroll: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            ' An empty grid does nothing. Otherwise the configuration flags and the form name are
            ' set before the Invoice form is built, so they are in place when it loads.
            If dsCustomerTankInfo.Tables("CustomerTankInfo").Rows.Count > 0 Then
                Startup.objConfiguration.RouteDirect = True
                Startup.objConfiguration.customerrouteselected = True
                Startup.objConfiguration.DirectAccess = True
                Startup.objConfiguration.EditFormName = "Invoice"
                Dim objInvoice As New Invoice
                objInvoice.ShowInTaskbar = False
                objInvoice.ShowDialog()
                ' ShowDialog blocks, so this view closes only after the Invoice dialog has been
                ' closed.
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Test Scroll: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

End Class
