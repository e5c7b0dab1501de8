' Lists saved ticket files and reprints the ones the user picks, either transfer tickets or line
' flush tickets depending on strTransferOrLpfa. ReprintTransfersLineFlush reads every file in the
' Transfers folder under the startup path and parses a ticket number and a date from each file
' name. It stores the recent ones in the tblReprintBOL table of the shared dsVoids data set. A
' filtered copy of that table feeds a multi-select Lookup dialog, whose result comes back through
' objConfiguration as ticket numbers joined by "!". Each chosen number is matched back to the full
' table and its files are printed by file type. Option Compare Text makes the string = and Like
' tests here ignore case.
Option Compare Text

Imports RenroRia

Partial Public Class InvoiceVoid
    Inherits Energy_Trac._Base

    ''' <summary>
    ''' The two branches run the same steps and differ only in the text filter ("Transfer" or "Line
    ''' Flush") and in titles, so a change to parsing or printing has to be made in both. The form
    ''' closes when the folder is missing, when no listed file matches, or when the dialog ends with
    ''' nothing selected. After a print run it stays open and shows the completion message.
    ''' </summary>
    Public Sub ReprintTransfersLineFlush()
        Dim bReprintPDF As Boolean = False
        Dim dvVoids As New DataView
        Dim nCount As Integer = 1
        Dim strTicketDesc As String
        Try
            ' Any value other than "Transfer", compared without regard to case, takes the line
            ' flush branch further down.
            If strTransferOrLpfa = "Transfer" Then
                If strTransferOrLpfa = "Transfer" Then
                    strTicketDesc = "Transfer Ticket"
                Else
                    strTicketDesc = "Line FlushPump Around "
                End If
                If strTransferOrLpfa = "Transfer" Then
                    Me.Text = "Re-print a Transfer Ticket"
                Else
                    Me.Text = "Re-print Line Flush Ticket"
                End If
                ' The title ends as "Re-print " plus the description chosen above, for example
                ' "Re-print Transfer Ticket".
                Me.Text = "Re-print " & strTicketDesc
                ' The table is dropped first so that each call rebuilds it from the folder; adding
                ' a second table with the same name to the data set would throw.
                If dsVoids.Tables.Contains("tblReprintBOL") = True Then
                    dsVoids.Tables.Remove("tblReprintBOL")
                End If
                ' With no Transfers folder there is nothing to list, so the form closes before any
                ' table is built.
                If (System.IO.Directory.Exists(Application.StartupPath & "\Transfers\") = False) Then
                    MessageBox.Show("There are no documents available to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.Close()
                    Exit Sub
                End If
                Dim dtReprintBOL As New DataTable
                Dim reprint_folder As New System.IO.DirectoryInfo(Application.StartupPath & "\Transfers\")
                Dim reprint_files() As System.IO.FileInfo
                ' GetFiles returns every file in the folder whatever its extension; names that
                ' don't fit the expected pattern are dropped in the loop below.
                reprint_files = reprint_folder.GetFiles
                dsVoids.Tables.Add("tblReprintBOL")
                dsVoids.Tables("tblReprintBOL").Columns.Add("ticket_no", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("TicketDesc", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("FileName", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("FileExtn", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("Display-Ticket #", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("Display-TicketDesc", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("TicketDate", GetType(Date))
                ' The sort is on a string column, so ticket numbers order as text: in this
                ' descending list "99" comes before "100".
                dsVoids.Tables("tblReprintBOL").DefaultView.Sort = "ticket_no DESC"
                Dim drManifests As DataRow
                For Each rawfile As System.IO.FileInfo In reprint_files
                    Dim strFileName As String = rawfile.Name
                    ' A row is built for each file, but it is added to the table only if the name
                    ' parses and its date is recent; skipped rows are simply abandoned.
                    drManifests = dsVoids.Tables("tblReprintBOL").NewRow
                    drManifests("FileName") = strFileName
                    Dim eachpart() As String
                    eachpart = strFileName.Split("."c)
                    Dim extn As String
                    ' The extension kept for printing is the text after the last dot, without the
                    ' dot, e.g. "prn" for "1234_Transfer Ticket M~D~YYYY.prn".
                    extn = eachpart(eachpart.Length - 1)
                    ' Only ".pdf" or ".prn" is stripped from the name; any other extension stays
                    ' in it and becomes part of the date text taken below.
                    If rawfile.Extension = ".pdf" Then
                        strFileName = Replace(strFileName, ".pdf", "")
                    Else
                        strFileName = Replace(strFileName, ".prn", "")
                    End If
                    Dim tickNo As String
                    ' The ticket number is the text before the first underscore, or before the
                    ' first space when there is no underscore. A name with neither is skipped.
                    If InStr(strFileName, "_") > 0 Then
                        ' For "1234_Transfer Ticket M~D~YYYY", InStr finds "_" at 5, so tickNo is
                        ' "1234" and the rest from position 6 is "Transfer Ticket M~D~YYYY".
                        tickNo = Trim(Mid(strFileName, 1, InStr(strFileName, "_") - 1))
                        strFileName = Trim(Mid(strFileName, InStr(strFileName, "_") + 1))
                    ElseIf InStr(strFileName, " ") > 0 Then
                        tickNo = Trim(Mid(strFileName, 1, InStr(strFileName, " ") - 1))
                        strFileName = Trim(Mid(strFileName, InStr(strFileName, " ") + 1))
                    Else
                        Continue For
                    End If
                    Dim sDate As String
                    ' File names can't hold slashes, so dates are written with tildes and turned
                    ' back here; the whole remainder is converted because it also becomes display
                    ' text.
                    strFileName = Replace(strFileName, "~", "/")
                    ' The date is the text after the last space, so "Transfer Ticket M/D/YYYY"
                    ' gives "M/D/YYYY". With no space left, InStrRev returns 0 and the whole
                    ' remainder is tried as a date.
                    sDate = Microsoft.VisualBasic.Right(strFileName, Len(strFileName) - InStrRev(strFileName, " "))
                    sDate = Replace(sDate, "~", "/")
                    If IsDate(sDate) = True Then
                        ' Only files dated less than 90 days before today are listed; a date after
                        ' today gives a negative difference and is kept as well. A name whose date
                        ' doesn't parse is dropped without a message.
                        If DateDiff(DateInterval.Day, CDate(sDate), Date.Today) < 90 Then
                            drManifests("ticket_no") = tickNo
                            ' TicketDesc rebuilds the name as number, space and remainder, e.g.
                            ' "1234 Transfer Ticket M/D/YYYY". The filters below search this text,
                            ' so the ticket kind must appear in the file name itself.
                            drManifests("TicketDesc") = Trim(tickNo) & Space(1) & Trim(strFileName)
                            drManifests("TicketDate") = CDate(sDate)
                            drManifests("Display-Ticket #") = tickNo
                            drManifests("Display-TicketDesc") = strFileName
                            drManifests("FileExtn") = extn
                            dsVoids.Tables("tblReprintBOL").Rows.Add(drManifests)
                        End If
                    End If
                Next
                ' The count uses the same filter as the list, so files of the other kind alone
                ' give the no-documents message.
                If dsVoids.Tables("tblReprintBOL").Select("TicketDesc like '%Transfer%'").Length > 0 Then
                    ' The view keeps the table's descending sort, and ToTable below copies only
                    ' the filtered, sorted rows into the dialog's own table.
                    dvVoids = dsVoids.Tables("tblReprintBOL").DefaultView
                    dvVoids.RowFilter = "TicketDesc like '%Transfer%'"
                    ' The prompt is padded with spaces to 60 characters; "Select Transfer Ticket
                    ' to re-print....." is 39 long, so 21 spaces follow.
                    lblVoidMessage.Text = Microsoft.VisualBasic.Trim("Select " & strTicketDesc & " to re-print.....") & Space(60 - Len(Microsoft.VisualBasic.Trim("Select " & strTicketDesc & " to re-print.....")))
                    Dim lookupReprint As New Lookup
                    lookupReprint.LookupButtonCaption = "Reprint"
                    lookupReprint.DisplayMember = "TicketDesc"
                    ' The dialog shows TicketDesc but returns ticket_no values, so the print loop
                    ' matches on the number, not on the displayed text.
                    lookupReprint.ValueMember = "ticket_no"
                    lookupReprint.FormText = "Re-print Transfers Selection"
                    If strTransferOrLpfa = "Transfer" Then
                        lookupReprint.FormText = "Re-print Transfers Selection"
                    Else
                        lookupReprint.FormText = "Re-print Line Flush Selection"
                    End If
                    lookupReprint.MultiSelectionMode = True
                    lookupReprint.GridSelectedIndex = -1
                    lookupReprint.LookupDataTable = dvVoids.ToTable
                    ' The dialog's outcome is read back from objConfiguration after it closes
                    ' (ListItemSelected and ListReturnValue), not from lookupReprint, which is
                    ' disposed first.
                    objConfiguration.ClearSelected = True
                    lookupReprint.ShowDialog()
                    If (lookupReprint Is Nothing) = False Then lookupReprint.Dispose()
                    Dim strReprintValue As String = ""
                    strReprintValue = objConfiguration.PrinterName
                    ' Closing the dialog with nothing selected closes the form without printing.
                    If objConfiguration.ListItemSelected = False Then
                        Me.Close()
                        Exit Sub
                    End If
                    If objConfiguration.ListItemSelected = True Then
                        Dim strReprints() As String
                        ' The selected ticket numbers arrive as one string joined by "!", e.g.
                        ' "1234!1230" splits into "1234" and "1230", and each is printed in turn.
                        strReprints = Split(objConfiguration.ListReturnValue, "!")
                        For reprint As Integer = 0 To UBound(strReprints)
                            lblVoidList.Text &= Microsoft.VisualBasic.Trim("Re-printing transfers - " & Microsoft.VisualBasic.Trim(strReprints(reprint))) & vbCrLf
                            ' Only rows with the chosen number that also pass the listing filter
                            ' are printed.
                            For ndx2 As Integer = 0 To dsVoids.Tables("tblReprintBOL").Rows.Count - 1
                                ' Every row is scanned for each number, so a ticket with several
                                ' saved files, say a .prn and a .pdf or two dates, prints each of
                                ' them.
                                If dsVoids.Tables("tblReprintBOL").Rows(ndx2)("ticket_no") = strReprints(reprint) AndAlso dsVoids.Tables("tblReprintBOL").Rows(ndx2)("TicketDesc") Like "*Transfer*" Then
                                    ' A .prn file holds raw printer data and is sent as it is, or
                                    ' through clsMeterInterface when MeterType is 2; every other
                                    ' extension is handled as a PDF.
                                    If dsVoids.Tables("tblReprintBOL").Rows(ndx2)("FileExtn") = "prn" Then
                                        If objConfiguration.MeterType <> 2 Then
                                            clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, Application.StartupPath & "\Transfers\" & dsVoids.Tables("tblReprintBOL").Rows(ndx2)("FileName"))
                                        Else
                                            clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\Transfers\" & dsVoids.Tables("tblReprintBOL").Rows(ndx2)("FileName"), objConfiguration.PrintExtraLCCharacter.Trim)
                                        End If
                                    Else
                                        ' A PDF prints only when IsPrinterExist returns True;
                                        ' otherwise the file is passed over without a message and
                                        ' the loop goes on.
                                        If IsPrinterExist() = True Then
                                            clsRawPrint.PrintPdfReport(objConfiguration.PrinterName, Application.StartupPath & "\Transfers\" & dsVoids.Tables("tblReprintBOL").Rows(ndx2)("FileName"))
                                        End If
                                    End If
                                End If
                            Next ndx2
                        Next reprint
                        ' The completion text is padded the same way: "Transfer Ticket reprint
                        ' complete....." is 37 long, so 23 spaces follow.
                        lblVoidMessage.Text = Microsoft.VisualBasic.Trim(strTicketDesc & " reprint complete.....") & Space(60 - Len(Microsoft.VisualBasic.Trim(strTicketDesc & " reprint complete.....")))
                    End If
                Else    'else tblReprintBOL row count
                    ' This is also reached when the folder exists but is empty, or when the
                    ' parsing above skipped every name.
                    MessageBox.Show("There are no documents found to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.Close()
                End If
            Else
                ' This branch repeats the transfer branch step for step; only the "Line Flush"
                ' filter used for the count, the view and the print match differs.
                If strTransferOrLpfa = "Transfer" Then
                    strTicketDesc = "Transfer Ticket"
                Else
                    ' The filters don't use this description: line flush files are found by "Line
                    ' Flush" in their own names, through TicketDesc.
                    strTicketDesc = "Line FlushPump Around "
                End If
                If strTransferOrLpfa = "Transfer" Then
                    Me.Text = "Re-print a Transfer Ticket"
                Else
                    Me.Text = "Re-print Line Flush Ticket"
                End If
                Me.Text = "Re-print " & strTicketDesc
                If dsVoids.Tables.Contains("tblReprintBOL") = True Then
                    dsVoids.Tables.Remove("tblReprintBOL")
                End If
                If (System.IO.Directory.Exists(Application.StartupPath & "\Transfers\") = False) Then
                    MessageBox.Show("There are no documents available to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.Close()
                    Exit Sub
                End If
                Dim dtReprintBOL As New DataTable
                Dim reprint_folder As New System.IO.DirectoryInfo(Application.StartupPath & "\Transfers\")
                Dim reprint_files() As System.IO.FileInfo
                reprint_files = reprint_folder.GetFiles
                dsVoids.Tables.Add("tblReprintBOL")
                dsVoids.Tables("tblReprintBOL").Columns.Add("ticket_no", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("TicketDesc", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("FileName", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("FileExtn", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("Display-Ticket #", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("Display-TicketDesc", GetType(String))
                dsVoids.Tables("tblReprintBOL").Columns.Add("TicketDate", GetType(Date))
                dsVoids.Tables("tblReprintBOL").DefaultView.Sort = "ticket_no DESC"
                Dim drManifests As DataRow
                For Each rawfile As System.IO.FileInfo In reprint_files
                    Dim strFileName As String = rawfile.Name
                    drManifests = dsVoids.Tables("tblReprintBOL").NewRow
                    drManifests("FileName") = strFileName
                    Dim eachpart() As String
                    eachpart = strFileName.Split("."c)
                    Dim extn As String
                    extn = eachpart(eachpart.Length - 1)
                    If rawfile.Extension = ".pdf" Then
                        strFileName = Replace(strFileName, ".pdf", "")
                    Else
                        strFileName = Replace(strFileName, ".prn", "")
                    End If
                    Dim tickNo As String
                    ' The ticket number is the text before the first underscore, or before the
                    ' first space. A name with neither is skipped.
                    If InStr(strFileName, "_") > 0 Then
                        ' For "77 Line Flush M~D~YYYY", which has no underscore, the first space
                        ' at 3 gives tickNo "77" and the remainder "Line Flush M~D~YYYY".
                        tickNo = Trim(Mid(strFileName, 1, InStr(strFileName, "_") - 1))
                        strFileName = Trim(Mid(strFileName, InStr(strFileName, "_") + 1))
                    ElseIf InStr(strFileName, " ") > 0 Then
                        tickNo = Trim(Mid(strFileName, 1, InStr(strFileName, " ") - 1))
                        strFileName = Trim(Mid(strFileName, InStr(strFileName, " ") + 1))
                    Else
                        Continue For
                    End If
                    Dim sDate As String
                    strFileName = Replace(strFileName, "~", "/")
                    sDate = Microsoft.VisualBasic.Right(strFileName, Len(strFileName) - InStrRev(strFileName, " "))
                    sDate = Replace(sDate, "~", "/")
                    If IsDate(sDate) = True Then
                        ' The same 90-day window as the transfer list applies here.
                        If DateDiff(DateInterval.Day, CDate(sDate), Date.Today) < 90 Then
                            drManifests("ticket_no") = tickNo
                            drManifests("TicketDesc") = Trim(tickNo) & Space(1) & Trim(strFileName)
                            drManifests("TicketDate") = CDate(sDate)
                            drManifests("Display-Ticket #") = tickNo
                            drManifests("Display-TicketDesc") = strFileName
                            drManifests("FileExtn") = extn
                            dsVoids.Tables("tblReprintBOL").Rows.Add(drManifests)
                        End If
                    End If
                Next
                ' Line flush files are those whose TicketDesc contains "Line Flush"; transfer
                ' files in the same folder are left out of both the dialog and the print match.
                If dsVoids.Tables("tblReprintBOL").Select("TicketDesc like '%Line Flush%'").Length > 0 Then
                    dvVoids = dsVoids.Tables("tblReprintBOL").DefaultView
                    dvVoids.RowFilter = "TicketDesc like '%Line Flush%'"
                    ' Here the prompt is "Select Line FlushPump Around  to re-print.....", with
                    ' two spaces before "to". It is 46 long, so 14 spaces pad it to 60.
                    lblVoidMessage.Text = Microsoft.VisualBasic.Trim("Select " & strTicketDesc & " to re-print.....") & Space(60 - Len(Microsoft.VisualBasic.Trim("Select " & strTicketDesc & " to re-print.....")))
                    Dim lookupReprint As New Lookup
                    lookupReprint.LookupButtonCaption = "Reprint"
                    lookupReprint.DisplayMember = "TicketDesc"
                    lookupReprint.ValueMember = "ticket_no"
                    lookupReprint.FormText = "Re-print Transfers Selection"
                    If strTransferOrLpfa = "Transfer" Then
                        lookupReprint.FormText = "Re-print Transfers Selection"
                    Else
                        lookupReprint.FormText = "Re-print Line Flush Selection"
                    End If
                    lookupReprint.MultiSelectionMode = True
                    lookupReprint.GridSelectedIndex = -1
                    lookupReprint.LookupDataTable = dvVoids.ToTable
                    objConfiguration.ClearSelected = True
                    lookupReprint.ShowDialog()
                    If (lookupReprint Is Nothing) = False Then lookupReprint.Dispose()
                    Dim strReprintValue As String = ""
                    strReprintValue = objConfiguration.PrinterName
                    If objConfiguration.ListItemSelected = False Then
                        Me.Close()
                        Exit Sub
                    End If
                    If objConfiguration.ListItemSelected = True Then
                        Dim strReprints() As String
                        strReprints = Split(objConfiguration.ListReturnValue, "!")
                        For reprint As Integer = 0 To UBound(strReprints)
                            ' This branch logs "Re-printing transfers" as well, followed by the
                            ' trimmed ticket number.
                            lblVoidList.Text &= Microsoft.VisualBasic.Trim("Re-printing transfers - " & Microsoft.VisualBasic.Trim(strReprints(reprint))) & vbCrLf
                            For ndx2 As Integer = 0 To dsVoids.Tables("tblReprintBOL").Rows.Count - 1
                                ' Only rows with the chosen number that also pass the listing
                                ' filter print.
                                If dsVoids.Tables("tblReprintBOL").Rows(ndx2)("ticket_no") = strReprints(reprint) AndAlso dsVoids.Tables("tblReprintBOL").Rows(ndx2)("TicketDesc") Like "*Line Flush*" Then
                                    If dsVoids.Tables("tblReprintBOL").Rows(ndx2)("FileExtn") = "prn" Then
                                        ' The routing is the same as in the transfer branch: a
                                        ' .prn file goes raw or through the meter interface when
                                        ' MeterType is 2, and any other extension prints as a PDF.
                                        If objConfiguration.MeterType <> 2 Then
                                            clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, Application.StartupPath & "\Transfers\" & dsVoids.Tables("tblReprintBOL").Rows(ndx2)("FileName"))
                                        Else
                                            clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\Transfers\" & dsVoids.Tables("tblReprintBOL").Rows(ndx2)("FileName"), objConfiguration.PrintExtraLCCharacter.Trim)
                                        End If
                                    Else
                                        If IsPrinterExist() = True Then
                                            clsRawPrint.PrintPdfReport(objConfiguration.PrinterName, Application.StartupPath & "\Transfers\" & dsVoids.Tables("tblReprintBOL").Rows(ndx2)("FileName"))
                                        End If
                                    End If
                                End If
                            Next ndx2
                        Next reprint
                        ' The description is 22 long, so this message is 44 characters and 16
                        ' spaces follow.
                        lblVoidMessage.Text = Microsoft.VisualBasic.Trim(strTicketDesc & " reprint complete.....") & Space(60 - Len(Microsoft.VisualBasic.Trim(strTicketDesc & " reprint complete.....")))
                    End If
                Else    'else tblReprintBOL row count
                    MessageBox.Show("There are no documents found to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Errors from file access, parsing or printing all end here. The form is left open,
            ' and the rest of the selection is not printed.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

End Class
