' Two re-print routines for the InvoiceVoid form. Each scans a folder under the application's
' startup directory and reads a ticket number and date from each file name. Files dated within the
' last 90 days are loaded into a table in dsVoids, and the user picks tickets from a multi-select
' Lookup dialog. The dialog reports the choice back through objConfiguration (ListItemSelected,
' and ListReturnValue as "!"-separated ticket numbers). Each matching file is then sent to the
' printer: ".prn" files go raw or through the meter interface, and other files go as PDF. Option
' Compare Text makes the "=" string comparisons below case-insensitive.
Option Compare Text

Imports DevExpress.XtraReports.UI
Imports System.IO
Imports RenroRia
Imports System.Data.SqlClient

Partial Public Class InvoiceVoid
    Inherits _Base

    ''' <summary>
    ''' Lists receipt files saved in the Payment folder, lets the user choose tickets, and re-prints
    ''' every file whose ticket number matches a choice.
    ''' </summary>
    Sub ReprintReceipts()
        Dim blnError As Boolean
        Dim intCount As Integer = 1
        Try
            Me.Text = "Re-print a Receipt of Payment"
            ' Drops any table left from an earlier call so the Tables.Add below can rebuild it;
            ' adding a name that already exists would throw.
            If dsVoids.Tables.Contains("tblReprintReceipts") Then dsVoids.Tables.Remove("tblReprintReceipts")
            ' With no Payment folder the form shows a warning, closes, and does nothing else.
            If Not System.IO.Directory.Exists(Application.StartupPath & "\Payment\") Then
                MessageBox.Show("There are no documents available to re-print.", MessageBox.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()
                Exit Sub
            End If
            Dim dTbl As New DataTable
            Dim dirInfo As New DirectoryInfo(Application.StartupPath & "\Payment\")
            ' GetFiles is given no pattern, so every file in the folder is read, whatever its
            ' extension.
            Dim fileInfo As FileInfo() = dirInfo.GetFiles()


            Dim _row As DataRow

            Dim fileToReprint As FileInfo
            Dim strFileName, strTicketNo, strTickDate As String
            dsVoids.Tables.Add("tblReprintReceipts")
            dsVoids.Tables("tblReprintReceipts").Columns.Add("ticket_no", GetType(System.String))
            dsVoids.Tables("tblReprintReceipts").Columns.Add("TicketDesc", GetType(System.String))
            dsVoids.Tables("tblReprintReceipts").Columns.Add("FileName", GetType(System.String))
            dsVoids.Tables("tblReprintReceipts").Columns.Add("Display-Ticket #", GetType(System.String))
            dsVoids.Tables("tblReprintReceipts").Columns.Add("Display-TicketDesc", GetType(System.String))
            dsVoids.Tables("tblReprintReceipts").Columns.Add("FileExtn", GetType(System.String))
            dsVoids.Tables("tblReprintReceipts").Columns.Add("TicketDate", GetType(System.DateTime))
            ' The sort is on a string column, so ticket numbers order as text: "9" comes before
            ' "10" in descending order.
            dsVoids.Tables("tblReprintReceipts").DefaultView.Sort = "ticket_no DESC"
            For Each fileToReprint In fileInfo
                strFileName = fileToReprint.Name
                ' A row is created for each file, but it is added to the table only if the file's
                ' date passes the checks below; otherwise it is dropped.
                _row = dsVoids.Tables("tblReprintReceipts").NewRow
                _row("FileName") = strFileName
                Dim arrFields() As String = strFileName.Split(CChar("."))
                ' The text after the last ".", without the dot, e.g. "prn" for "1042_Cash X.prn";
                ' a name with no dot yields the whole name.
                Dim strFiletype As String = arrFields(arrFields.Length - 1)
                If fileToReprint.Extension = ".pdf" Then
                    strFileName = Replace(strFileName, ".pdf", "")
                Else
                    strFileName = Replace(strFileName, ".prn", "")
                End If
                ' The ticket number is the text before the first "_", or before the first space
                ' when the name has no "_". A name with neither uses the whole name as the
                ' ticket number.
                If InStr(strFileName, "_") > 0 Then
                    strTicketNo = Trim(Mid(strFileName, 1, InStr(strFileName, "_") - 1))
                    ' The rest after the ticket number becomes the description; for "1042_Cash
                    ' Sale X" the ticket is "1042" and the rest is "Cash Sale X".
                    strFileName = Trim(Mid(strFileName, InStr(strFileName, "_") + 1))
                ElseIf InStr(strFileName, " ") > 0 Then
                    strTicketNo = Trim(Mid(strFileName, 1, InStr(strFileName, " ") - 1))
                    strFileName = Trim(Mid(strFileName, InStr(strFileName, " ") + 1))
                Else
                    ' With no separator the name is left unchanged, so the date search below runs
                    ' on the same text as the ticket number.
                    strTicketNo = Trim(strFileName)
                End If

                ' "~" stands for "/" in stored names because Windows does not allow "/" in file
                ' names.
                strFileName = Replace(strFileName, "~", "/")

                ' The date is taken as the text after the last space; with no space InStrRev
                ' returns 0 and the whole remaining name is tested as a date.
                strTickDate = Microsoft.VisualBasic.Right(strFileName, Microsoft.VisualBasic.Len(strFileName) - InStrRev(strFileName, " "))
                strTickDate = Replace(strTickDate, "~", "/")
                If IsDate(strTickDate) Then
                    ' Keeps files dated fewer than 90 days before today: 89 days old is kept and
                    ' 90 is dropped. A future date gives a negative difference and is kept.
                    If DateDiff(DateInterval.Day, CDate(strTickDate), Date.Today) < 90 Then
                        _row("ticket_no") = strTicketNo
                        ' TicketDesc is the text the Lookup shows for each row (ticket, a space,
                        ' then the description with its date).
                        _row("TicketDesc") = Trim(strTicketNo) & Space(1) & Microsoft.VisualBasic.Trim(strFileName)
                        _row("TicketDate") = CDate(strTickDate)
                        _row("Display-Ticket #") = strTicketNo
                        _row("Display-TicketDesc") = strFileName
                        _row("FileExtn") = strFiletype
                        dsVoids.Tables("tblReprintReceipts").Rows.Add(_row)
                    End If
                End If
            Next
            If dsVoids.Tables("tblReprintReceipts").Rows.Count > 0 Then
                ' Pads the message with spaces to 40 characters; the 32-character text gets 8
                ' spaces. Space throws if the text ever exceeds 40.
                Me.lblVoidMessage.Text = Trim("Select receipts to re-print.....") & Microsoft.VisualBasic.Space(40 - Microsoft.VisualBasic.Len(Trim("Select receipts to re-print.....")))
                Dim frmLookup As New Lookup
                frmLookup.LookupButtonCaption = "Reprint"
                frmLookup.DisplayMember = "TicketDesc"
                frmLookup.ValueMember = "ticket_no"
                frmLookup.FormText = "Re-send Files Selection"
                frmLookup.MultiSelectionMode = True
                frmLookup.GridSelectedIndex = -1
                frmLookup.LookupDataTable = dsVoids.Tables("tblReprintReceipts")
                ' Flag on the shared objConfiguration, set before the dialog opens.
                objConfiguration.ClearSelected = True
                ' ShowDialog blocks until the Lookup closes; the result is then read from
                ' objConfiguration, not from the form.
                frmLookup.ShowDialog()
                If Not frmLookup Is Nothing Then
                    frmLookup.Dispose()
                End If
                Dim tempPrinterName As String = ""
                tempPrinterName = objConfiguration.PrinterName

                ' Cancelling or choosing nothing closes the form without printing.
                If Not objConfiguration.ListItemSelected Then
                    Me.Close()
                    Exit Sub
                End If
                If objConfiguration.ListItemSelected Then
                    Dim splitArray() As String
                    Dim intCounter01, intCounter02 As Integer
                    ' For example "1042!1043" gives two ticket numbers; an empty value gives one
                    ' empty entry that matches no row.
                    splitArray = Split(objConfiguration.ListReturnValue, "!")
                    For intCounter01 = 0 To UBound(splitArray)
                        ' A progress line is appended for each chosen ticket, even if no row
                        ' matches it or nothing is actually printed.
                        Me.lblVoidList.Text &= "Re-printing receipt # " & Trim(splitArray(intCounter01)) & Chr(13) & Chr(10)
                        ' Every row is scanned, so all files sharing the ticket number (for
                        ' instance a ".pdf" and a ".prn") are printed.
                        For intCounter02 = 0 To dsVoids.Tables("tblReprintReceipts").Rows.Count - 1
                            If dsVoids.Tables("tblReprintReceipts").Rows(intCounter02)("ticket_no") = splitArray(intCounter01) Then
                                ' Only "prn" takes the raw path; ".pdf" and any other extension
                                ' fall to the PDF branch.
                                If dsVoids.Tables("tblReprintReceipts").Rows(intCounter02)("FileExtn") = "prn" Then

                                    ' MeterType 2 sends the file through clsMeterInterface with
                                    ' the trimmed PrintExtraLCCharacter; any other value sends it
                                    ' raw to PrinterName.
                                    If objConfiguration.MeterType <> 2 Then
                                        clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, Application.StartupPath & "\Payment\" & dsVoids.Tables("tblReprintReceipts").Rows(intCounter02)("FileName"))
                                    Else
                                        Call clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\Payment\" & dsVoids.Tables("tblReprintReceipts").Rows(intCounter02)("FileName"), objConfiguration.PrintExtraLCCharacter.Trim)
                                    End If
                                Else
                                    ' Non-prn files print only when IsPrinterExist returns True;
                                    ' otherwise they are skipped with no message.
                                    If IsPrinterExist() Then
                                        clsRawPrint.PrintPdfReport(objConfiguration.PrinterName, Application.StartupPath & "\Payment\" & dsVoids.Tables("tblReprintReceipts").Rows(intCounter02)("FileName"))
                                    End If
                                End If

                            End If
                        Next
                    Next
                    Me.lblVoidMessage.Text = Trim("Receipts re-print complete.....") & Microsoft.VisualBasic.Space(40 - Microsoft.VisualBasic.Len(Trim("Receipts re-print complete.....")))
                End If
            Else
                ' The folder existed, but no file had a readable date inside the 90-day window.
                MessageBox.Show("There are no documents found to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()
            End If
        Catch ex As Exception
            ' Any exception, including one from a print call, is shown; the form stays open and
            ' the table keeps the rows added so far.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as ReprintReceipts, but it reads the DelDoc folder, uses its own table, and pads
    ''' messages to 50 characters. Columns are read by name, so their different order does not
    ''' matter.
    ''' </summary>
    Sub ReprintDeliveryDocuments()
        Dim blnError As Boolean
        Dim intCount As Integer = 1
        Try
            Me.Text = " Re-print a Delivery Document"
            ' Removed for the same reason as in ReprintReceipts, so the Tables.Add below does not
            ' find a duplicate name.
            If dsVoids.Tables.Contains("tblReprintDeliveryDocuments") Then dsVoids.Tables.Remove("tblReprintDeliveryDocuments")
            If Not System.IO.Directory.Exists(Application.StartupPath & "\DelDoc\") Then
                MessageBox.Show("There are no documents available to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()
                Exit Sub
            End If
            Dim dTbl As New DataTable
            Dim dirInfo As New DirectoryInfo(Application.StartupPath & "\DelDoc\")
            ' Every file in DelDoc is read, with no filter on extension.
            Dim fileInfo As FileInfo() = dirInfo.GetFiles()

            Dim _row As DataRow

            Dim fileToReprint As FileInfo
            Dim strFileName, strTicketNo, strTickDate As String
            dsVoids.Tables.Add("tblReprintDeliveryDocuments")
            dsVoids.Tables("tblReprintDeliveryDocuments").Columns.Add("ticket_no", GetType(System.String))
            dsVoids.Tables("tblReprintDeliveryDocuments").Columns.Add("TicketDesc", GetType(System.String))
            dsVoids.Tables("tblReprintDeliveryDocuments").Columns.Add("FileName", GetType(System.String))
            dsVoids.Tables("tblReprintDeliveryDocuments").Columns.Add("FileExtn", GetType(System.String))
            dsVoids.Tables("tblReprintDeliveryDocuments").Columns.Add("Display-Ticket #", GetType(System.String))
            dsVoids.Tables("tblReprintDeliveryDocuments").Columns.Add("Display-TicketDesc", GetType(System.String))
            dsVoids.Tables("tblReprintDeliveryDocuments").Columns.Add("TicketDate", GetType(System.DateTime))
            dsVoids.Tables("tblReprintDeliveryDocuments").DefaultView.Sort = "ticket_no DESC"
            For Each fileToReprint In fileInfo
                strFileName = fileToReprint.Name
                _row = dsVoids.Tables("tblReprintDeliveryDocuments").NewRow
                _row("FileName") = strFileName
                _row("FileName") = strFileName
                Dim arrFields() As String = strFileName.Split(CChar("."))
                Dim strFiletype As String = arrFields(arrFields.Length - 1)

                ' The ".pdf" check ignores case; for any other extension only ".prn" is stripped
                ' from the name.
                If fileToReprint.Extension = ".pdf" Then
                    strFileName = Replace(strFileName, ".pdf", "")
                Else
                    strFileName = Replace(strFileName, ".prn", "")
                End If
                ' Same ticket-number rule as the receipts: the text before the first "_",
                ' otherwise before the first space, otherwise the whole name.
                If InStr(strFileName, "_") > 0 Then
                    strTicketNo = Trim(Mid(strFileName, 1, InStr(strFileName, "_") - 1))
                    strFileName = Trim(Mid(strFileName, InStr(strFileName, "_") + 1))
                ElseIf InStr(strFileName, " ") > 0 Then
                    strTicketNo = Trim(Mid(strFileName, 1, InStr(strFileName, " ") - 1))
                    strFileName = Trim(Mid(strFileName, InStr(strFileName, " ") + 1))
                Else
                    strTicketNo = Trim(strFileName)
                End If

                strFileName = Replace(strFileName, "~", "/")

                ' The last space-separated word of the description is tested as the document date.
                strTickDate = Microsoft.VisualBasic.Right(strFileName, Microsoft.VisualBasic.Len(strFileName) - InStrRev(strFileName, " "))
                strTickDate = Replace(strTickDate, "~", "/")
                If IsDate(strTickDate) Then
                    ' Same 90-day window as the receipts; rows outside it never reach the Lookup.
                    If DateDiff(DateInterval.Day, CDate(strTickDate), Date.Today) < 90 Then
                        _row("ticket_no") = strTicketNo
                        _row("TicketDesc") = Trim(strTicketNo) & Space(1) & Microsoft.VisualBasic.Trim(strFileName)
                        _row("TicketDate") = CDate(strTickDate)
                        _row("Display-Ticket #") = strTicketNo
                        _row("Display-TicketDesc") = strFileName
                        _row("FileExtn") = strFiletype
                        dsVoids.Tables("tblReprintDeliveryDocuments").Rows.Add(_row)
                    End If
                End If
            Next
            If dsVoids.Tables("tblReprintDeliveryDocuments").Rows.Count > 0 Then
                ' The 42-character prompt is padded with 8 spaces to 50.
                Me.lblVoidMessage.Text = Trim("Select delivery documents to re-print.....") & Microsoft.VisualBasic.Space(50 - Microsoft.VisualBasic.Len(Trim("Select delivery documents to re-print.....")))
                Dim frmLookup As New Lookup
                frmLookup.LookupButtonCaption = "Reprint"
                frmLookup.DisplayMember = "TicketDesc"
                frmLookup.ValueMember = "ticket_no"
                frmLookup.FormText = "Re-send Files Selection"
                frmLookup.MultiSelectionMode = True
                frmLookup.GridSelectedIndex = -1
                frmLookup.LookupDataTable = dsVoids.Tables("tblReprintDeliveryDocuments")
                objConfiguration.ClearSelected = True
                ' The chosen tickets come back through objConfiguration once the dialog closes.
                frmLookup.ShowDialog()
                If Not frmLookup Is Nothing Then
                    frmLookup.Dispose()
                End If
                Dim tempPrinterName As String = ""
                tempPrinterName = objConfiguration.PrinterName

                ' Nothing chosen closes the form without printing.
                If Not objConfiguration.ListItemSelected Then
                    Me.Close()
                    Exit Sub
                End If
                If objConfiguration.ListItemSelected Then
                    Dim splitArray() As String
                    Dim intCounter01, intCounter02 As Integer
                    ' "!" separates the chosen ticket numbers, in the same way as for the
                    ' receipts.
                    splitArray = Split(objConfiguration.ListReturnValue, "!")
                    For intCounter01 = 0 To UBound(splitArray)
                        Me.lblVoidList.Text &= "Re-printing delivery document # " & Trim(splitArray(intCounter01)) & Chr(13) & Chr(10)
                        For intCounter02 = 0 To dsVoids.Tables("tblReprintDeliveryDocuments").Rows.Count - 1
                            ' The comparison ignores case, and every row with the ticket is
                            ' printed, not just the first.
                            If dsVoids.Tables("tblReprintDeliveryDocuments").Rows(intCounter02)("ticket_no") = splitArray(intCounter01) Then
                                If dsVoids.Tables("tblReprintDeliveryDocuments").Rows(intCounter02)("FileExtn") = "prn" Then

                                    ' Meter type 2 routes ".prn" delivery documents through the
                                    ' meter interface instead of raw printing.
                                    If objConfiguration.MeterType <> 2 Then
                                        clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, Application.StartupPath & "\DelDoc\" & dsVoids.Tables("tblReprintDeliveryDocuments").Rows(intCounter02)("FileName"))
                                    Else
                                        Call clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\DelDoc\" & dsVoids.Tables("tblReprintDeliveryDocuments").Rows(intCounter02)("FileName"), objConfiguration.PrintExtraLCCharacter.Trim)
                                    End If

                                Else
                                    ' PDF delivery documents are printed only when IsPrinterExist
                                    ' returns True.
                                    If IsPrinterExist() Then
                                        clsRawPrint.PrintPdfReport(objConfiguration.PrinterName, Application.StartupPath & "\DelDoc\" & dsVoids.Tables("tblReprintDeliveryDocuments").Rows(intCounter02)("FileName"))
                                    End If
                                End If

                            End If
                        Next
                    Next
                    ' Reached only after every chosen ticket has been processed; an exception from
                    ' a print call jumps to the Catch, and this message is never set.
                    Me.lblVoidMessage.Text = Trim("Delivery Document reprints complete.....") & Microsoft.VisualBasic.Space(50 - Microsoft.VisualBasic.Len(Trim("Invoice reprints complete.....")))
                End If
            Else
                ' The DelDoc folder had no file dated within the last 90 days.
                MessageBox.Show("There are no documents found to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()
            End If
        Catch ex As Exception
            ' Errors are shown and the form is left open; the partly filled table remains in
            ' dsVoids until the next call removes it.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
