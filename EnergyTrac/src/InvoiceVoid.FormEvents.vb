Imports RenroRia

Partial Public Class InvoiceVoid
    Inherits _Base

#Region " Form Events "
    ''' <summary>
    ''' Runs the job the caller named in ReprintType once the form is on screen. A type with no
    ''' job here ("ReprintBillOfLading") leaves the form open with its Close button.
    ''' </summary>
    Private Sub InvoiceVoid_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Select Case strReprintType
            Case "Invoices"
                VoidInvoices()
            Case "Delivery Document"
                VoidDeliveryDocuments()
            Case "Receipts"
                VoidReceipts()
            Case "ReprintInvoices"
                ReprintInvoices()
            Case "ReprintReceipts"
                ReprintReceipts()
            Case "Reprint Delivery Documents"
                ReprintDeliveryDocuments()
            Case "ReprintTransferTicket"
                ReprintTransfersLineFlush()
            Case "VoidTransferTicket"
                VoidTransfersLineFlushPdf()
            Case "ReprintBillOfLading"
                ReprintBillOfLading()
            Case "Sales Journal"
                PrintMTDGalReport()
        End Select
    End Sub

    ''' <summary>
    ''' Esc closes the form and F1 opens the help, as the toolbar's Close and Help buttons do.
    ''' </summary>
    Private Sub InvoiceVoid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
        If e.KeyCode = Keys.F1 Then BarButtonItem1.PerformClick()
    End Sub

    ''' <summary>
    ''' The lists the job read are let go with the form.
    ''' </summary>
    Private Sub InvoiceVoid_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        dsVoids.Dispose()
        Me.Cursor = Cursors.Default
    End Sub
#End Region

End Class
