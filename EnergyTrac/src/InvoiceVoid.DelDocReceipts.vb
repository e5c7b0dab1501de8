Imports RenroRia
Imports System.IO

Partial Public Class InvoiceVoid
    Inherits _Base

    ''' <summary>
    ''' Lists the delivery documents that can be voided and lets the clerk pick several; each pick
    ''' is marked void, its files in DelDoc move to DelDoc\Void with the VOID mark and are printed.
    ''' </summary>
    Public Sub VoidDeliveryDocuments()
        Cursor = Cursors.WaitCursor
        Text = "Void a Delivery Document"
        ' When the list cannot be read, the message shows and the method exits without closing the
        ' form, so the Close button is left for the clerk.
        If Not objInvoice.GetVoidDeliveryDocumentList(dsVoids, strErrMsg) Then
            MessageBox.Show("An error has occurred selecting the void delivery documents data. Processng cannot continue.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' The lambda shares strErrMsg with the form, so when the update returns False,
        ' VoidFiledTickets throws with the message the update left there.
        VoidFiledTickets(dsVoids.Tables("tblDeliveryDocumentList"), "DelDoc", "delivery document", "Delivery Documents to Void Selection", _
                         Function(strTicket As String) objInvoice.UpdateVoidedDeliveryDocuments(strTicket, strErrMsg))
    End Sub

    ''' <summary>
    ''' As VoidDeliveryDocuments, for the receipts of payment filed in Payment.
    ''' </summary>
    Public Sub VoidReceipts()
        Cursor = Cursors.WaitCursor
        Text = "Void a Receipt of Payment"
        If Not objInvoice.GetVoidReceiptsList(dsVoids, strErrMsg) Then
            MessageBox.Show("An error has occurred selecting the void receipts data. Processng cannot continue.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Cursor = Cursors.Default
            Exit Sub
        End If
        VoidFiledTickets(dsVoids.Tables("tblReceiptList"), "Payment", "receipt", "Receipts to Void Selection", _
                         Function(strTicket As String) objInvoice.UpdateVoidedReceipts(strTicket, strErrMsg))
    End Sub

    ''' <summary>
    ''' The steps VoidInvoices takes, for the tickets of one list: the lookup, the update of each
    ''' ticket chosen, its files in the folder stamped or archived into folder\Void, then printed.
    ''' </summary>
    Private Sub VoidFiledTickets(ByVal dtTickets As DataTable, ByVal strFolder As String, ByVal strKind As String, ByVal strFormText As String, ByVal fnVoid As Func(Of String, Boolean))
        Try
            If dtTickets.Rows.Count > 0 Then
                lblVoidMessage.Text = "Select " & strKind & "s to void....."

                Dim objLookup As New Lookup
                objLookup.LookupButtonCaption = "Void"
                objLookup.DisplayMember = "TicketDesc"
                objLookup.ValueMember = "ticket_no"
                objLookup.FormText = strFormText
                objLookup.GridSelectedIndex = -1
                objLookup.MultiSelectionMode = True
                objLookup.LookupDataTable = dtTickets
                ' The dialog hands its selection back through Startup.objConfiguration, which is
                ' why ListItemSelected and ListReturnValue can still be read after Dispose.
                objLookup.ShowDialog()
                objLookup.Dispose()

                ' Cancelling or choosing nothing closes the form, and no ticket is touched.
                If Not Startup.objConfiguration.ListItemSelected Then
                    Close()
                    Exit Sub
                End If

                ' The chosen ticket numbers come back joined by "!", so "101!102" voids two
                ' tickets; an empty piece such as the one in "101!!102" is skipped below.
                arrTickets = Split(Startup.objConfiguration.ListReturnValue, "!", -1, CompareMethod.Text)
                lblVoidList.Text = ""
                Dim strPath As String = Application.StartupPath() & "\" & strFolder & "\"
                ' The Void subfolder is made before the loop, so every stamped or archived copy
                ' has a place to go.
                If Not Directory.Exists(strPath & "Void") Then Directory.CreateDirectory(strPath & "Void")
                For intArrLoop = 0 To UBound(arrTickets)
                    strTicketId = Trim(arrTickets(intArrLoop))
                    If strTicketId = "" Then Continue For
                    lblVoidList.Text = lblVoidList.Text + "Voiding " & strKind & " - " + strTicketId + ControlChars.NewLine
                    ' A failed update stops the whole run at this ticket. Tickets earlier in the
                    ' list stay voided with their files already moved, and later ones are left as
                    ' they were.
                    If Not fnVoid(strTicketId) Then Throw New Exception(strErrMsg)

                    ' Without the folder the ticket is still voided in the data, but there are no
                    ' files to stamp or print.
                    If Not Directory.Exists(strPath) Then Continue For
                    For Each fiTicket As FileInfo In New DirectoryInfo(strPath).GetFiles()
                        ' The trailing "_" keeps ticket "12" from matching "123_x.pdf" while still
                        ' matching "12_x.pdf".
                        If Not fiTicket.Name.StartsWith(strTicketId & "_", StringComparison.OrdinalIgnoreCase) Then Continue For
                        If fiTicket.Extension = ".pdf" Then
                            Call clsRawPrint.VoidCaption(strPath & fiTicket.Name, strPath & "Void\" & fiTicket.Name, Application.StartupPath() & "\" & "Void.JPG")
                        Else
                            Call Startup.objConfiguration.PrintArchive(strPath & fiTicket.Name, "VOID", strFolder & "\Void", fiTicket.Name)
                        End If
                        ' Removing the original takes it out of the folder that ReprintReceipts
                        ' and ReprintDeliveryDocuments list, so only the Void copy remains.
                        IO.File.Delete(strPath & fiTicket.Name)

                        If fiTicket.Extension = ".pdf" Then
                            ' A PDF is printed only when PrinterName is an installed printer;
                            ' otherwise it is skipped without a message.
                            If IsPrinterExist() Then
                                Call clsRawPrint.PrintPdfReport(Startup.objConfiguration.PrinterName, strPath & "Void\" & fiTicket.Name)
                            End If
                        ElseIf Startup.objConfiguration.MeterType <> 2 Then
                            Call clsRawPrint.SendFileToPrinter(Startup.objConfiguration.PrinterName, strPath & "Void\" & fiTicket.Name)
                        Else
                            Call clsMeterInterface.ProcessMeterPrint(strPath & "Void\" & fiTicket.Name, Startup.objConfiguration.PrintExtraLCCharacter.Trim)
                        End If
                    Next
                Next
                ' ProperCase turns "delivery document" into "Delivery Document voids
                ' complete.....".
                lblVoidMessage.Text = StrConv(strKind, VbStrConv.ProperCase) & " voids complete....."
            Else
                ' With nothing to void, the form closes once the message is dismissed.
                MessageBox.Show("There are no " & strKind & "s to void.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Close()
            End If
        Catch ex As Exception
            ' Every failure, including file I/O and print errors, ends here without a rethrow and
            ' leaves the form open. The Finally block resets the cursor on every path.
            MessageBox.Show(ex.Message(), "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
