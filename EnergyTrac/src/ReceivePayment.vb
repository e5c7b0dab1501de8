Imports RenroRia
Imports DevExpress.XtraPrinting

''' <summary>
''' Receipt of a customer's payment, opened from the menu's Payment button and the customer
''' invoicing menu. The customer and the payment are taken in the customer search's Customer
''' screen; the receipt is recorded under the next receipt number, printed and filed in Payment.
''' </summary>
Public Class ReceivePayment

    ''' <summary>
    ''' Used for every receipt insert, the print-detail and ticket-number updates, and for error
    ''' logging.
    ''' </summary>
    Private objInvoice As New clsInvoice
    ''' <summary>
    ''' Shared out-parameter for the clsInvoice calls; a failed call leaves its text here, and
    ''' RecordPayment raises it as the exception message.
    ''' </summary>
    Private strErrMsg As String = ""

    Private Sub ReceivePayment_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim frmSearch As New CustomerSearch
        Try
            objConfiguration.EditFormName = "ReceiptPayment"
            frmSearch.ReceivePayment = True
            ' After the search closes, RecordPayment reads the payment amounts, type, terms and
            ' receipt table from its properties.
            frmSearch.ShowDialog()
            ' A cancelled search closes the form without writing anything.
            If Not frmSearch.AcceptCustomer Then
                Me.Close()
                Exit Sub
            End If
            RecordPayment(frmSearch)
        Catch ex As Exception
            ' Any exception from RecordPayment or PrintReceipt ends here, including insert
            ' failures carrying strErrMsg; the form stays open.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            objInvoice.WriteLog("Receive Payment: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & objInvoice.FindLineNumber(ex))
        Finally
            ' Runs after RecordPayment has finished reading the search's properties, so the dialog
            ' is disposed only once its values have been used.
            frmSearch.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the receipt's lines (the payment, and the discount when one is given), its print
    ''' fields and the receipt number used, then prints it.
    ''' </summary>
    Private Sub RecordPayment(ByVal frmSearch As CustomerSearch)
        ' Taken before any write. ReceiptID is only advanced at the end of this method, so if a
        ' step throws first, the next attempt is offered the same number.
        Dim strTicket As String = NextReceiptNumber()
        ' The customer picked in the search comes back through the shared ListReturnValue.
        Dim strCustomerID As String = Trim(objConfiguration.ListReturnValue)
        Dim dtBillingDate As Date = objConfiguration.BillingDate
        ' Only the first row is read; an empty tblReceipt throws here and is reported by the Shown
        ' handler.
        Dim drReceipt As DataRow = frmSearch.ReceiptTable.Tables("tblReceipt").Rows(0)
        Dim strCheckCardNo As String = drReceipt("CheckCardNo")

        ' The payment line is type "P" for the full AmountToAllocate; if the insert returns False,
        ' the call's own error text is thrown.
        If Not objInvoice.InsertReceiptDetail(strTicket, strCustomerID, dtBillingDate, CDec(frmSearch.AmountToAllocate), frmSearch.PaymentType, "P", _
                                              frmSearch.DistributionLoc, drReceipt("PayTypeCode"), False, False, frmSearch.Terms, objConfiguration.PayOnAcctLedgerCode, strErrMsg) Then
            Throw New Exception(strErrMsg)
        End If
        ' A discount adds a second line of type "D" on the same receipt number. For example, 2.50
        ' gives two lines; 0 gives only the payment line.
        If CDec(frmSearch.DiscountAmount) <> 0 Then
            If Not objInvoice.InsertReceiptDetail(strTicket, strCustomerID, dtBillingDate, CDec(frmSearch.DiscountAmount), "Discount", "D", _
                                                  frmSearch.DistributionLoc, drReceipt("PayTypeCode"), False, False, frmSearch.Terms, objConfiguration.PayOnAcctLedgerCode, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If
        End If
        ' The time is 24-hour HH:mm, so 2:05 pm is stored as "14:05"; PrintReceipt passes the same
        ' fields and "RPY" to the report.
        If Not objInvoice.UpdateReceiptPrintDetail(strTicket, objConfiguration.prptCoopName, objConfiguration.prptCoopAdr1, objConfiguration.prptCoopAdr2, dtBillingDate, _
                                                   Format(Now, "HH:mm"), objConfiguration.DriverName, frmSearch.PaymentType, strCheckCardNo, strCustomerID, _
                                                   objConfiguration.DriverID, "RPY", strErrMsg) Then
            Throw New Exception(strErrMsg)
        End If
        ' A failure here replaces the returned text with a fixed message.
        If Not objInvoice.UpdateTicketNumber(strTicket, "Receipt", strErrMsg) Then
            Throw New Exception("An error has occurred updating the ticket number value.")
        End If
        ' Advancing the in-memory last number makes the next NextReceiptNumber call continue from
        ' this receipt.
        objConfiguration.ReceiptID = strTicket

        lblReceiptList.Text &= "Receipt # " & strTicket & " - " & Trim(frmSearch.CustomerName) & " " & frmSearch.AmountToAllocate & ControlChars.NewLine
        ' Printing comes after every record and the ticket number are stored, so a print error
        ' reaches the Shown handler with the receipt already recorded.
        PrintReceipt(strTicket, dtBillingDate, frmSearch.PaymentType, strCheckCardNo, strCustomerID, Trim(frmSearch.CustomerName))
        ' Reached only when printing returns without throwing.
        lblTitle.Text = "Payment received....."
    End Sub

    ''' <summary>
    ''' The last receipt number with its trailing digits counted up one, as wide as before
    ''' ("R0009" gives "R0010", "0" gives "1").
    ''' </summary>
    Private Function NextReceiptNumber() As String
        Dim strLast As String = Trim(objConfiguration.ReceiptID)
        Dim intDigits As Integer = 0
        ' Counts digits from the right end. "R0009" gives 4 and stops at "R"; "ABC" gives 0.
        Do While intDigits < Len(strLast) AndAlso Char.IsDigit(strLast(Len(strLast) - intDigits - 1))
            intDigits += 1
        Loop
        ' With no trailing digits, Right returns "" and Val("") is 0, so the count starts at 1 and
        ' "ABC" becomes "ABC1".
        Dim lngNext As Long = Val(Microsoft.VisualBasic.Right(strLast, intDigits)) + 1
        ' PadLeft keeps the width but never truncates, so "R9999" becomes "R10000".
        Return Microsoft.VisualBasic.Left(strLast, Len(strLast) - intDigits) & lngNext.ToString.PadLeft(intDigits, "0"c)
    End Function

    ''' <summary>
    ''' ReceivePaymentReport filed as Payment\ticket_name date.pdf (the name Re-print a Receipt
    ''' reads back) and printed on the settings' printer.
    ''' </summary>
    Private Sub PrintReceipt(ByVal strTicket As String, ByVal dtBillingDate As Date, ByVal strPayType As String, ByVal strCheckCardNo As String, ByVal strCustomerID As String, ByVal strCustomerName As String)
        ' The report receives the same values that RecordPayment stored as the print detail, with
        ' the customer ID given twice.
        Dim objReport As New ReceivePaymentReport(strTicket, objConfiguration.prptCoopName, objConfiguration.prptCoopAdr1, objConfiguration.prptCoopAdr2, dtBillingDate, _
                                                  Format(Now, "HH:mm"), objConfiguration.DriverName, strPayType, strCheckCardNo, strCustomerID, _
                                                  objConfiguration.DriverID, "RPY", strCustomerID)
        Try
            ' The Payment folder beside the executable is created on first use.
            If Not System.IO.Directory.Exists(Application.StartupPath & "\Payment") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\Payment")
            End If
            With objReport.ExportOptions.Pdf
                .Compressed = True
                .ImageQuality = PdfJpegImageQuality.Low
                .NeverEmbeddedFonts = "Tahoma;Courier New"
                .DocumentOptions.Application = "Energy Trac"
            End With
            ' Slashes in the short date become "~" because "/" cannot appear in a file name;
            ' ValidateFileName is applied to the whole name. The PDF is written before printing,
            ' so a print failure still leaves the file.
            objReport.ExportToPdf(Application.StartupPath & "\Payment\" & objConfiguration.ValidateFileName(strTicket & "_" & strCustomerName & " " & Replace(dtBillingDate.ToShortDateString, "/", "~") & ".pdf"))
            objReport.ShowPrintStatusDialog = False
            objReport.PrintingSystem.ShowMarginsWarning = False
            ' Printing goes to the configured printer, with the status dialog and margins warning
            ' turned off.
            objReport.Print(objConfiguration.PrinterName)
        Finally
            ' The report is disposed whether export and print succeed or throw.
            objReport.Dispose()
        End Try
    End Sub

    Private Sub ReceivePayment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form even when ShowShortCutKey is off.
        If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
