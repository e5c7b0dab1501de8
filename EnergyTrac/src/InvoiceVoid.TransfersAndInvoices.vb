' Lets the user void transfer or line-flush tickets and reprint recent invoice documents from this
' form. Both routines fill a table in dsVoids, show it in a multi-select Lookup dialog, and then
' read the user's choice from objConfiguration (ListItemSelected and the "!"-joined
' ListReturnValue) rather than from the dialog itself. Voiding updates each selected ticket
' through objInvoice and removes its meter record. It then stamps or archives each matching file
' from Transfers into Transfers\Void, deletes the original and prints the voided copy. Reprinting
' scans the Invoice folder, takes the ticket number and date from each file name, keeps files
' under 90 days old and prints the ones the user picks. Any failure ends in a single error message
' box.
Imports RenroRia
Imports DevExpress.XtraReports.UI
Imports System.IO


Partial Public Class InvoiceVoid
    Inherits _Base


#Region " Module Variables "

#End Region

#Region " Others "


#End Region

#Region " Sub Routines "
    ''' <summary>
    ''' Voids every ticket the user selects. Only the exact value "Transfer" in strTransferOrLpfa
    ''' gives transfer wording; any other value, empty included, gives line-flush wording in the
    ''' title, label and dialog caption.
    ''' </summary>
    Public Sub VoidTransfersLineFlushPdf()

        Dim objLookup As Lookup
        Dim strVoidDesc As String
        Dim strTranType As String = ""


        Try
            If strTransferOrLpfa = "Transfer" Then
                strVoidDesc = "Transfer Ticket"
            Else
                strVoidDesc = "Line FlushPump Around "
            End If

            If strTransferOrLpfa = "Transfer" Then
                Me.Text = "Void a Transfer Ticket"
            Else
                Me.Text = "Void a Line Flush Ticket"
            End If

            ' Fills dsVoids with tblGetVoidTransfersList. A False return throws to the Catch,
            ' which shows the message and leaves the form open.
            If objInvoice.GetVoidTransfersList(dsVoids, strErrMsg) = False Then
                Throw New System.Exception("An error has occurred selecting the void invoices data. Processng cannot continue.")
            End If


            If dsVoids.Tables("tblGetVoidTransfersList").Rows.Count > 0 Then

                ' Pads the prompt with spaces to 60 characters. For example, "Select Transfer
                ' Ticket to void....." is 35 characters long and gets 25 spaces.
                lblVoidMessage.Text = Trim("Select " & strVoidDesc & " to void.....") & Space(60 - Len(Trim("Select " & strVoidDesc & " to void.....")))


                ' The dialog displays TicketDesc and returns ticket_no. Several rows can be
                ' selected, and none is preselected.
                objLookup = New Lookup
                With objLookup
                    .LookupButtonCaption = "Void"
                    .DisplayMember = "TicketDesc"
                    .ValueMember = "ticket_no"
                    .FormText = strVoidDesc & " to Void Selection"
                    .MultiSelectionMode = True
                    .GridSelectedIndex = -1
                    .LookupDataTable = dsVoids.Tables("tblGetVoidTransfersList")
                End With
                ' The dialog is modal, and its outcome is read afterwards from objConfiguration,
                ' so disposing the dialog first loses nothing.
                objLookup.ShowDialog()
                If objLookup Is Nothing = False Then

                    objLookup.Dispose()
                End If
                ' With no selection the form closes and nothing is voided.
                If objConfiguration.ListItemSelected = False Then
                    Me.Close()
                Else
                    If objConfiguration.ListItemSelected Then
                        ' Creates Transfers\Void if it does not exist, because voided copies are
                        ' written there before anything is printed.
                        If IO.Directory.Exists(System.Windows.Forms.Application.StartupPath & "\Transfers\Void") = False Then
                            IO.Directory.CreateDirectory(System.Windows.Forms.Application.StartupPath & "\Transfers\Void")
                        End If

                        ' The selected ticket numbers arrive joined by "!", so "1001!1002" yields
                        ' two entries to process in that order.
                        arrTickets = Strings.Split(objConfiguration.ListReturnValue, "!", -1, CompareMethod.Text)
                        lblVoidList.Text = ""
                        For intArrLoop = 0 To UBound(arrTickets)

                            strTicketId = arrTickets(intArrLoop)
                            lblVoidList.Text = lblVoidList.Text & Trim("Voiding " & strVoidDesc & " - " & Trim(arrTickets(intArrLoop))) & vbNewLine
                            ' For each ticket the order is: mark it voided, read its transaction
                            ' type, then delete its meter record. A failure at any step throws and
                            ' stops the remaining tickets, while tickets already handled stay
                            ' voided.
                            If objInvoice.UpdateVoidedTransfers(strTicketId, objConfiguration.BillingDate, objConfiguration.DriverID, strErrMsg) = False Then
                                Throw New System.Exception(strErrMsg)
                            End If
                            If Not objInvoice.GetTranType(strTicketId, strTranType, strErrMsg) Then
                                Throw New System.Exception(strErrMsg)
                            End If
                            ' A transaction type of "LFH" (after trimming) deletes the "LFT" meter
                            ' record; every other type deletes the "TRN" record.
                            If strTranType.Trim = "LFH" Then
                                If objInvoice.DeleteMeterRecord(strTicketId, objConfiguration.BillingDate, "LFT", strErrMsg) = False Then
                                    Throw New System.Exception(strErrMsg)
                                End If
                            Else
                                If objInvoice.DeleteMeterRecord(strTicketId, objConfiguration.BillingDate, "TRN", strErrMsg) = False Then
                                    Throw New System.Exception(strErrMsg)
                                End If
                            End If

                            ' The Transfers folder is listed again for each ticket, because files
                            ' matched for earlier tickets have already been deleted from it.
                            Dim dir As DirectoryInfo = New DirectoryInfo(Application.StartupPath & "\Transfers\")
                            Dim fileInArr() As FileInfo = dir.GetFiles()
                            Dim intInvoiceLoop As Integer

                            For intInvoiceLoop = 0 To UBound(fileInArr)
                                ' A blank ticket entry leaves the file loop at once, so no file
                                ' can be matched against an empty prefix.
                                If Trim(arrTickets(intArrLoop)) <> "" Then
                                    ' Any file whose name starts with the ticket and "_", compared
                                    ' case-insensitively, is treated as belonging to that ticket
                                    ' and is voided.
                                    If fileInArr(intInvoiceLoop).Name.StartsWith(Trim(arrTickets(intArrLoop)) & "_", StringComparison.OrdinalIgnoreCase) Then
                                        ' The extension test is case-sensitive, so only ".pdf"
                                        ' takes the PDF route. A PDF is copied into Void with the
                                        ' Void.JPG image applied, and any other file is archived
                                        ' there through PrintArchive with "VOID". In both cases
                                        ' the original is deleted, so Transfers keeps only files
                                        ' that have not been voided.
                                        If fileInArr(intInvoiceLoop).Extension = ".pdf" Then 'if file is PDF file then it will be move different way
                                            clsRawPrint.VoidCaption(Application.StartupPath & "\Transfers\" & fileInArr(intInvoiceLoop).Name, Application.StartupPath & "\Transfers\Void\" & fileInArr(intInvoiceLoop).Name, Application.StartupPath & "\Void.JPG")
                                            File.Delete(Application.StartupPath & "\Transfers\" & Trim(fileInArr(intInvoiceLoop).Name))
                                        Else
                                            objConfiguration.PrintArchive(System.Windows.Forms.Application.StartupPath & "\Transfers\" & fileInArr(intInvoiceLoop).Name, "VOID", "Transfers\Void", fileInArr(intInvoiceLoop).Name)
                                            File.Delete(Application.StartupPath & "\Transfers\" & Trim(fileInArr(intInvoiceLoop).Name))
                                        End If
                                        ' The copy in Transfers\Void is what gets printed. A PDF
                                        ' prints only when IsPrinterExist returns True. Other
                                        ' files go raw to the configured printer, except when
                                        ' MeterType is 2, when they go through clsMeterInterface
                                        ' with the trimmed PrintExtraLCCharacter.
                                        If fileInArr(intInvoiceLoop).Extension = ".pdf" Then
                                            If IsPrinterExist() = True Then 'if file is PDF file then it will be print different way
                                                clsRawPrint.PrintPdfReport(objConfiguration.PrinterName, System.Windows.Forms.Application.StartupPath & "\Transfers\Void\" & Trim(fileInArr(intInvoiceLoop).Name))
                                            End If
                                        Else
                                            If objConfiguration.MeterType <> 2 Then
                                                clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, System.Windows.Forms.Application.StartupPath & "\Transfers\Void\" & Trim(fileInArr(intInvoiceLoop).Name))
                                            Else
                                                clsMeterInterface.ProcessMeterPrint(System.Windows.Forms.Application.StartupPath & "\Transfers\Void\" & Trim(fileInArr(intInvoiceLoop).Name), objConfiguration.PrintExtraLCCharacter.Trim)
                                            End If
                                        End If
                                    End If
                                Else
                                    Exit For
                                End If
                            Next
                        Next
                        ' Replaces the prompt with a completion message padded to the same
                        ' 60-character width.
                        lblVoidMessage.Text = Trim(strVoidDesc & " voids complete.....") & Space(60 - Len(Trim(strVoidDesc & " voids complete.....")))
                    End If
                End If
            Else
                ' With no voidable tickets the labels are cleared, a warning is shown and the form
                ' closes.
                lblVoidList.Text = ""
                lblVoidMessage.Text = ""
                MessageBox.Show("There are no transfers to void.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Close()
            End If

        Catch exc As Exception
            ' Both the explicit throws above and unexpected errors land here. The form stays open,
            ' and any voiding done before the error is kept.
            MessageBox.Show(exc.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region " Control Events "
    ''' <summary>
    ''' Shows the wait cursor while the form closes.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Cursor = Cursors.WaitCursor
        Me.Close()
        Cursor = Cursors.Default

    End Sub
#End Region

#Region " ReprintInvoices Sub Routine "
    ''' <summary>
    ''' Rebuilds the reprint list from files in the Invoice folder on every call, and prints each
    ''' file whose ticket the user selects.
    ''' </summary>
    Public Sub ReprintInvoices()

        Dim arrTickets() As String
        Dim intArrLoop As Integer

        Dim blnIsDocument As Boolean = False
        Dim blnIsPDFFile As Boolean = False
        Dim intFileId As Integer = 1
        Try

            Me.Text = "Re-print an Invoice"

            ' Drops any table left by an earlier call; otherwise the Tables.Add below would fail
            ' on the duplicate name.
            If dsVoids.Tables.Contains("tblReprintInvoices") Then
                dsVoids.Tables.Remove("tblReprintInvoices")
            End If

            ' Without an Invoice folder there is nothing to list, so the form warns and closes.
            If System.IO.Directory.Exists(Application.StartupPath & "\Invoice\") = False Then
                MessageBox.Show("There are no documents available to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Close()
                Exit Sub
            End If

            Dim strFileName, strTicketNo, strFileExtn, strTickDate As String
            Dim dtTemp As New DataTable

            Dim dir As DirectoryInfo = New DirectoryInfo(Application.StartupPath & "\Invoice\")
            Dim fileInArr() As FileInfo = dir.GetFiles()
            Dim x As FileInfo
            Dim drNew As DataRow
            Dim arrFileName() As String
            ' ticket_no is the value returned by the dialog, and TicketDesc is what it displays.
            ' FileName and FileExtn let the print step rebuild the path and choose how to print,
            ' and TicketDate holds the parsed date.
            dsVoids.Tables.Add("tblReprintInvoices")
            dsVoids.Tables("tblReprintInvoices").Columns.Add("ticket_no", GetType(String))
            dsVoids.Tables("tblReprintInvoices").Columns.Add("TicketDesc", GetType(String))
            dsVoids.Tables("tblReprintInvoices").Columns.Add("Display-Ticket #", GetType(String))
            dsVoids.Tables("tblReprintInvoices").Columns.Add("Display-TicketDesc", GetType(String))
            dsVoids.Tables("tblReprintInvoices").Columns.Add("FileName", GetType(String))
            dsVoids.Tables("tblReprintInvoices").Columns.Add("FileExtn", GetType(String))
            dsVoids.Tables("tblReprintInvoices").Columns.Add("TicketDate", GetType(DateTime))

            ' The default view sorts ticket_no in descending string order, so "99" comes before
            ' "100".
            dsVoids.Tables("tblReprintInvoices").DefaultView.Sort = "ticket_no DESC"

            For Each x In fileInArr

                strFileName = x.Name
                drNew = dsVoids.Tables("tblReprintInvoices").NewRow
                drNew("FileName") = strFileName
                ' The extension is the text after the last dot, so "A.B.prn" gives "prn". A name
                ' with no dot yields the whole name.
                arrFileName = strFileName.Split("."c)
                strFileExtn = arrFileName((arrFileName.Length - 1))


                ' Removes ".pdf" or ".prn" wherever it appears, ignoring case. Any file that is
                ' not ".pdf" is handled as if it were ".prn".
                If x.Extension = ".pdf" Then
                    strFileName = Replace(strFileName, ".pdf", "", 1, -1, CompareMethod.Text)
                Else
                    strFileName = Replace(strFileName, ".prn", "", 1, -1, CompareMethod.Text)
                End If

                ' The ticket number is the text before the first underscore, or before the first
                ' space when there is no underscore. The remainder becomes the description. Names
                ' with neither character are skipped.
                If InStr(strFileName, "_", CompareMethod.Text) > 0 Then
                    strTicketNo = Trim(Mid(strFileName, 1, InStr(strFileName, "_", CompareMethod.Text) - 1))
                    strFileName = Trim(Mid(strFileName, InStr(strFileName, "_", CompareMethod.Text) + 1))

                Else
                    If InStr(strFileName, " ", CompareMethod.Text) = 0 Then
                        Continue For
                    End If
                    strTicketNo = Trim(Mid(strFileName, 1, InStr(strFileName, " ", CompareMethod.Text) - 1))
                    strFileName = Trim(Mid(strFileName, InStr(strFileName, " ", CompareMethod.Text) + 1))
                End If

                ' Turns tildes into slashes so that a date stored with "~" in the file name, where
                ' slashes cannot appear, becomes parseable. The date is the text after the last
                ' space in the description.
                strFileName = Replace(strFileName, "~", "/", 1, -1, CompareMethod.Text)
                strTickDate = Strings.Right(strFileName, Len(strFileName) - InStrRev(strFileName, " ", -1, CompareMethod.Text))
                strTickDate = Replace(strTickDate, "~", "/", 1, -1, CompareMethod.Text)
                ' Only names with a parseable date under 90 days before today are listed. A date
                ' 89 days back is kept, 90 days back is dropped, and a future date gives a
                ' negative difference and is kept. Other names are skipped silently.
                If IsDate(strTickDate) Then
                    If DateDiff(DateInterval.Day, CDate(strTickDate), System.DateTime.Today) < 90 Then
                        drNew("ticket_no") = strTicketNo
                        drNew("TicketDesc") = Trim(strTicketNo) & Space(1) & Trim(strFileName)
                        drNew("TicketDate") = CDate(strTickDate)
                        drNew("Display-Ticket #") = strTicketNo
                        drNew("Display-TicketDesc") = strFileName
                        drNew("FileExtn") = strFileExtn
                        dsVoids.Tables("tblReprintInvoices").Rows.Add(drNew)
                    End If
                End If

            Next

            If dsVoids.Tables("tblReprintInvoices").Rows.Count > 0 Then

                ' Pads the prompt to 40 characters. The 32-character text gets 8 spaces.
                lblVoidMessage.Text = Trim("Select invoices to re-print.....") & Space(40 - Len(Trim("Select invoices to re-print.....")))
                Dim objLookup As Lookup = New Lookup
                objLookup.LookupButtonCaption = "Reprint"
                objLookup.DisplayMember = "TicketDesc"
                objLookup.ValueMember = "ticket_no"
                objLookup.FormText = "Re-print Files Selection"
                objLookup.MultiSelectionMode = True
                objLookup.GridSelectedIndex = -1
                objLookup.LookupDataTable = dsVoids.Tables("tblReprintInvoices")

                ' Sets ClearSelected before the dialog opens; the void routine does not set it.
                objConfiguration.ClearSelected = True
                objLookup.ShowDialog()

                If Not objLookup Is Nothing Then
                    objLookup.Dispose()
                End If
                Dim strReturnValue As String = ""
                strReturnValue = objConfiguration.PrinterName

                If objConfiguration.ListItemSelected = False Then
                    Me.Close()
                Else
                    If objConfiguration.ListItemSelected Then
                        ' The selection is split on "!" just as in the void routine.
                        arrTickets = Strings.Split(objConfiguration.ListReturnValue, "!", -1, CompareMethod.Text)
                        'Using this for loop , find file path 
                        For intArrLoop = 0 To UBound(arrTickets)

                            lblVoidList.Text = lblVoidList.Text & "Re-printing invoice # " & Trim(arrTickets(intArrLoop)) & vbNewLine

                            ' Each selected ticket is compared with every row, so a ticket with
                            ' several files, such as both a .prn and a .pdf, prints all of them.
                            For i As Integer = 0 To dsVoids.Tables("tblReprintInvoices").Rows.Count - 1
                                If dsVoids.Tables("tblReprintInvoices").Rows(i).Item("ticket_no") = arrTickets(intArrLoop) Then
                                    ' Only a FileExtn of exactly "prn" takes the raw or meter
                                    ' route, chosen by MeterType as in voiding. Everything else is
                                    ' printed as a PDF, and only when IsPrinterExist returns True.
                                    If dsVoids.Tables("tblReprintInvoices").Rows(i).Item("FileExtn") = "prn" Then 'if file is of print type then it will be printed using following code
                                        If objConfiguration.MeterType <> 2 Then 'print based on Meter Type
                                            clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, (System.Windows.Forms.Application.StartupPath & "\Invoice\") & dsVoids.Tables("tblReprintInvoices").Rows(i).Item("FileName"))
                                        Else
                                            clsMeterInterface.ProcessMeterPrint((System.Windows.Forms.Application.StartupPath & "\Invoice\") & dsVoids.Tables("tblReprintInvoices").Rows(i).Item("FileName"), objConfiguration.PrintExtraLCCharacter.Trim)
                                        End If
                                    Else
                                        If IsPrinterExist() = True Then 'if file is of PDF type then it will printed using different way
                                            clsRawPrint.PrintPdfReport(objConfiguration.PrinterName, (System.Windows.Forms.Application.StartupPath & "\Invoice\") & dsVoids.Tables("tblReprintInvoices").Rows(i).Item("FileName"))
                                        End If
                                    End If

                                End If
                            Next
                        Next
                        ' Replaces the prompt with a completion message padded to 40 characters.
                        lblVoidMessage.Text = Trim("Invoice reprints complete.....") & Space(40 - Len(Trim("Invoice reprints complete.....")))
                    End If
                End If
            Else
                ' Reached when the folder exists but no file name yielded a ticket with a recent,
                ' parseable date.
                MessageBox.Show("There are no documents found to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Close()
            End If

        Catch exc As Exception
            ' Any error during listing or printing ends here, and the form stays open.
            MessageBox.Show(exc.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

End Class
