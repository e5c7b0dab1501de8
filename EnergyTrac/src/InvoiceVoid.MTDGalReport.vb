' Builds and prints a month-to-date gallon summary for a month and year the user enters, and
' handles the help button for the void and reprint screen. PrintMTDGalReport validates both
' prompts, asks objEndofDay.GetMTDGallonSummary to fill the tblSalesJournalGalPrintDetail table in
' the shared dsVoids dataset, and writes that table as fixed-width text with printer control codes
' to invoice.prn in the startup folder. The file is then sent either as raw data to the configured
' printer or through the meter interface. When the fill returns no rows, the user gets a message
' naming the month instead.
Imports RenroRia
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Partial Public Class InvoiceVoid
    Inherits _Base

    ''' <summary>
    ''' Runs the whole report in order: month prompt, year prompt, data fill, file write, then
    ''' output. Any exception, including a failed fill, ends up in the single Catch and is shown to
    ''' the user.
    ''' </summary>
    Private Sub PrintMTDGalReport()
        Dim intCount As Integer = 1
        Dim i As Integer, intLineLen As Integer
        Dim straddress3 As String = ""
        Dim objPrint As IO.StreamWriter
        Dim dtmRptDate As Date
        Dim strBegMonth As String
        Dim strBegYear As String
        Try
            ' Removes rows left in the shared dsVoids table by an earlier run before the new fill,
            ' so old detail lines are not printed with the new ones.
            If dsVoids.Tables.Contains("tblSalesJournalGalPrintDetail") Then dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows.Clear()

            strBegMonth = ""
            strBegYear = ""
            Do While True
                ' PayType is set to True only while the prompt is open and is set back to False as
                ' soon as it returns. The year prompt repeats this.
                objConfiguration.PayType = True
                ' This MessageBox.Show overload puts the typed value into strBegMonth. The field
                ' defaults to the month of the configured billing date.
                MessageBox.Show("Enter the month for the report", "Information", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, True, strBegMonth, FormatType.Numeric, "n0", Month(objConfiguration.BillingDate))
                objConfiguration.PayType = False
                ' The loop repeats until the entry is non-blank, numeric and within range. Only
                ' Exit Do leaves it.
                If strBegMonth Is Nothing Or Trim(strBegMonth) = "" Then
                    MessageBox.Show("The month is canot be blank! Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    'validate the month must be numeric
                    If Not IsNumeric(strBegMonth) Then
                        MessageBox.Show("The month is not a number! Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        ' Accepts 1 through 12. For example, "13" and "0" both bring up the
                        ' out-of-range warning and show the prompt again.
                        If CDec(strBegMonth) < 1 Or CDec(strBegMonth) > 12 Then
                            MessageBox.Show("The month is out of range. Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Else
                            Exit Do
                        End If
                    End If
                End If
            Loop

            'ask the user for year
            Do While True
                objConfiguration.PayType = True
                MessageBox.Show("Enter the year for the report", "Information", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, True, strBegYear, FormatType.Numeric, "n0", Year(objConfiguration.BillingDate))
                objConfiguration.PayType = False
                If strBegYear Is Nothing Or Trim(strBegYear) = "" Then
                    MessageBox.Show("The Year is canot be blank! Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    'validate the year must be numeric
                    If Not IsNumeric(strBegYear) Then
                        MessageBox.Show("The Year is not a number! Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        ' The year must fall between 1990 and the current calendar year. A
                        ' two-digit entry such as "24" is below 1990, so it is rejected.
                        If CDec(strBegYear) < 1990 Or CDec(strBegYear) > Year(Date.Now) Then
                            MessageBox.Show("The year is out of range. Be sure it is 4 digits. Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Else
                            Exit Do
                        End If
                    End If
                End If
            Loop


            'create the begin date
            dtmRptDate = New Date(CInt(Trim(strBegYear)), CInt(Trim(strBegMonth)), 1)


            strAppPath = Application.StartupPath & "\"
            Dim strBillingHour As String
            Dim strBillingMinute As String
            Dim dtNow As Date = Date.Now
            ' Pads the hour and minute to two digits for the billing time string. For example,
            ' 9:05 becomes "09:05" and 14:30 stays "14:30".
            If Len(Trim(dtNow.Hour)) = 1 Then
                strBillingHour = "0" & Trim(dtNow.Hour)
            Else
                strBillingHour = Trim(dtNow.Hour)
            End If
            If Len(Trim(dtNow.Minute)) = 1 Then
                strBillingMinute = "0" & Trim(dtNow.Minute)
            Else
                strBillingMinute = Trim(dtNow.Minute)
            End If

            'create the data set
            If objConfiguration.PrintCoopName = "Y" Then
                ' Coop name and address values go to the fill only when PrintCoopName is "Y".
                ' Otherwise empty strings are passed, so the header lines print blank. A False
                ' return carries its reason in strErrMsg, which is thrown here to reach the Catch.
                If Not objEndofDay.GetMTDGallonSummary(objConfiguration.prptCoopName, _
                                            objConfiguration.prptCoopAdr1, _
                                            objConfiguration.prptCoopAdr2, _
                                                dtmRptDate, _
                                                Trim(strBillingHour) & ":" & Trim(strBillingMinute), _
                                            Trim(objConfiguration.DriverID) & " " & Trim(objConfiguration.DriverName), _
                                            objConfiguration.DriverID, _
                                            0, 0, 0, 0, 0, 0, 0, 0, 0, Date.Today, 1, 1, dsVoids, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
            Else
                If Not objEndofDay.GetMTDGallonSummary("", _
                                            "", _
                                            "", _
                                                dtmRptDate, _
                                                Trim(strBillingHour) & ":" & Trim(strBillingMinute), _
                                                Trim(objConfiguration.DriverID) & " " & Trim(objConfiguration.DriverName), _
                                                objConfiguration.DriverID, _
                                                0, 0, 0, 0, 0, 0, 0, 0, 0, Date.Today, 1, 1, dsVoids, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
            End If

            ' Printing happens only when the table exists and has at least one row. Either failure
            ' leads to a "No gallon records" message.
            If dsVoids.Tables.Contains("tblSalesJournalGalPrintDetail") Then
                If dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows.Count > 0 Then
                    ' invoice.prn is always rebuilt from empty, so the printer gets only this
                    ' report.
                    If Not IO.File.Exists(Application.StartupPath & "\invoice.prn") Then
                        objPrint = IO.File.CreateText(Application.StartupPath & "\invoice.prn")
                    Else
                        IO.File.Delete(Application.StartupPath & "\invoice.prn")
                        objPrint = IO.File.CreateText(Application.StartupPath & "\invoice.prn")
                    End If
                    ' Loop through each DataRow in the table to print info.

                    intCount = 1

                    'set the printer 20 cpi
                    objPrint.Write(Chr(29) & Chr(15))


                    ' Coop name, address and driver come from the first row only, so they are
                    ' treated as the same for every row.
                    objPrint.WriteLine(dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows(0)("CoopName"))
                    objPrint.WriteLine(dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows(0)("CoopAddr1"))
                    objPrint.WriteLine(dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows(0)("CoopAddr2"))
                    objPrint.WriteLine("")

                    ' Centers the title on a 132-column line, since 66 is half the width. For
                    ' "3/2024" the text is 28 characters long, giving 66 - 14 = 52 leading spaces.
                    ' For "12/2024" it is 29, and CInt(14.5) rounds to 14.
                    objPrint.WriteLine(Space(66 - CInt(Len(Trim("MONTH TO DATE SUMMARY") & " " & Trim(strBegMonth) & "/" & Trim(strBegYear)) / 2)) & "MONTH TO DATE SUMMARY " & Trim(strBegMonth) & "/" & Trim(strBegYear))
                    objPrint.WriteLine("")
                    objPrint.WriteLine("Driver: " & dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows(0)("Driver"))

                    ' Right-aligns the date to column 132. For example, "Date: 3/5/2024" is 14
                    ' characters, so 118 spaces come first. The exact text follows the machine's
                    ' date format.
                    intLineLen = 132 - Len("Date: " & Trim(Date.Today))
                    objPrint.WriteLine(Space(intLineLen) & "Date: " & Trim(Date.Today))

                    ' Right-aligns the billing time string held in the first row, the same way as
                    ' the date.
                    intLineLen = 132 - Len("Time: " & dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows(0)("BillingTime"))
                    objPrint.WriteLine(Space(intLineLen) & "Time: " & dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows(0)("BillingTime"))
                    objPrint.WriteLine("")
                    objPrint.WriteLine("")
                    'start at line 14
                    intCount += 14
                    ' Each detail row prints as one line. A null DetailLine still takes up a blank
                    ' line, so spacing and the line count stay the same.
                    For i = 0 To dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows.Count - 1
                        If Not IsDBNull(dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows(i)("DetailLine")) Then
                            ' Cuts each line to 132 characters so it cannot wrap past the page
                            ' width.
                            objPrint.WriteLine(Mid(dsVoids.Tables("tblSalesJournalGalPrintDetail").Rows(i)("DetailLine"), 1, 132))
                        Else
                            objPrint.WriteLine("")
                        End If
                        ' A form feed is sent after the line written when the counter reaches 51.
                        ' That gives 37 detail lines on the first page (counts 15 to 51). The
                        ' counter then goes back to 1 and up to 2, so each later page holds 50
                        ' lines.
                        If intCount > 50 Then
                            objPrint.Write(Chr(12))
                            intCount = 1
                        End If
                        intCount += 1
                    Next

                    objPrint.WriteLine(Chr(12))  'form feed
                    objPrint.Write(Chr(26)) 'reset the printer

                    ' The file is closed before it is handed off, so all buffered text is on disk
                    ' when the printer path or meter path reads it.
                    objPrint.Close()

                    ' MeterType 2 sends the file through clsMeterInterface, along with the trimmed
                    ' PrintExtraLCCharacter setting. Any other value sends it as raw data to the
                    ' configured printer name.
                    If objConfiguration.MeterType <> 2 Then
                        clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, Application.StartupPath & "\invoice.prn")
                    Else
                        clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", objConfiguration.PrintExtraLCCharacter.Trim)
                    End If


                Else
                    ' Turns the month into a name for the message. Only the exact strings "1" to
                    ' "12" match. An entry such as "01" passes validation but leaves straddress3
                    ' empty, so the message shows no month.
                    Select Case strBegMonth
                        Case "1"
                            straddress3 = "January " & Trim(strBegYear)
                        Case "2"
                            straddress3 = "February " & Trim(strBegYear)
                        Case "3"
                            straddress3 = "March " & Trim(strBegYear)
                        Case "4"
                            straddress3 = "April " & Trim(strBegYear)
                        Case "5"
                            straddress3 = "May " & Trim(strBegYear)
                        Case "6"
                            straddress3 = "June " & Trim(strBegYear)
                        Case "7"
                            straddress3 = "July " & Trim(strBegYear)
                        Case "8"
                            straddress3 = "August " & Trim(strBegYear)
                        Case "9"
                            straddress3 = "September " & Trim(strBegYear)
                        Case "10"
                            straddress3 = "October " & Trim(strBegYear)
                        Case "11"
                            straddress3 = "November " & Trim(strBegYear)
                        Case "12"
                            straddress3 = "December " & Trim(strBegYear)
                    End Select
                    MessageBox.Show("No gallon records found for " & Trim(straddress3) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                ' Reached when the fill did not create the table at all. The message is the same
                ' as for an empty table, but its title is "Information".
                Select Case strBegMonth
                    Case "1"
                        straddress3 = "January " & Trim(strBegYear)
                    Case "2"
                        straddress3 = "February " & Trim(strBegYear)
                    Case "3"
                        straddress3 = "March " & Trim(strBegYear)
                    Case "4"
                        straddress3 = "April " & Trim(strBegYear)
                    Case "5"
                        straddress3 = "May " & Trim(strBegYear)
                    Case "6"
                        straddress3 = "June " & Trim(strBegYear)
                    Case "7"
                        straddress3 = "July " & Trim(strBegYear)
                    Case "8"
                        straddress3 = "August " & Trim(strBegYear)
                    Case "9"
                        straddress3 = "September " & Trim(strBegYear)
                    Case "10"
                        straddress3 = "October " & Trim(strBegYear)
                    Case "11"
                        straddress3 = "November " & Trim(strBegYear)
                    Case "12"
                        straddress3 = "December " & Trim(strBegYear)
                End Select
                MessageBox.Show("No gallon records found for " & Trim(straddress3) & ".", "Information", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If


        Catch ex As Exception
            ' Errors are shown and not thrown again, so whatever called this method goes on as if
            ' the report had finished.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the ETHelp.chm topic that matches the current strReprintType. A value not listed here
    ''' opens no help.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            If strReprintType = "Invoices" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etvoidinv.htm")
            ElseIf strReprintType = "Delivery Document" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etvoiddlvrydoc.htm")
            ElseIf strReprintType = "Receipts" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etvoidrecpt.htm")
            ElseIf strReprintType = "ReprintInvoices" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etreprntinv.htm")
            ElseIf strReprintType = "Reprint Delivery Documents" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etreprntdlvrydoc.htm")
            ElseIf strReprintType = "ReprintReceipts" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etreprntrecpt.htm")
            ElseIf strReprintType = "ReprintTransferTicket" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etreprntxfrtckt.htm")
            ElseIf strReprintType = "Transfers" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "ettckmsg.htm")
            ElseIf strReprintType = "ReprintBillOfLading" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etreprntBOL.htm")
            ElseIf strReprintType = "Sales Journal" Then
                Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etreprntslsjnl.htm")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True as soon as the configured PrinterName equals the name of an installed printer.
    ''' It returns False when nothing matches or no printers are installed.
    ''' </summary>
    Private Function IsPrinterExist() As Boolean
        Dim i As Integer
        For i = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
            If objConfiguration.PrinterName = System.Drawing.Printing.PrinterSettings.InstalledPrinters(i) Then Return True
        Next
        Return False
    End Function
 End Class
