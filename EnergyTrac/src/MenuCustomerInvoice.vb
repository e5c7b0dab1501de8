' Serves as the customer invoicing menu form, whose eight numbered buttons each open a modal
' dialog for invoicing, receiving payments, or voiding and reprinting invoices, delivery documents
' and receipts, then dispose it once it closes. Six of those buttons share the InvoiceVoid dialog
' and differ only in the ReprintType text they set before showing it. When the configuration's
' ShowShortCutKey is on, Load prefixes the buttons with digits and KeyDown maps the same digits,
' F1 and Esc to clicks. Handler errors go to WriteLog, most also to a message box; WriteLog opens
' a per-day file under ETLogs through the shared stream fields, appends one entry carrying the
' line number from FindLineNumber, and closes it again.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.IO
Public Class MenuCustomerInvoice

    ''' <summary>
    ''' Shared by every instance of the form: OpenFile assigns both fields and CloseFile closes
    ''' them, so they hold an open file only for the span of one WriteLog call.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    Public Shared streamWriter As System.IO.StreamWriter

    Private Sub btnInvoiceCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoiceCustomer.Click
        Dim objInvoice As New Invoice
        Try
            ' ShowDialog blocks until the Invoice form closes; the Finally disposes it because a
            ' modally shown form is only hidden, not disposed, when closed.
            objInvoice.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Every handler logs the same shape of entry: the message, the stack trace, then the
            ' line number FindLineNumber extracts from the exception.
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If objInvoice IsNot Nothing Then objInvoice.Dispose()
        End Try
    End Sub

    Private Sub MenuCustomerInvoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' F1 and Esc are tested inside this block too, so with the setting off none of these
            ' keys does anything here.
            If Startup.objConfiguration.ShowShortCutKey Then

                ' Top-row and keypad digits map to the same button, and the numbers match the
                ' prefixes Load adds; for example, pressing 3 or keypad 3 clicks btnVoidInvoice.
                If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then
                    btnInvoiceCustomer.PerformClick()
                End If
                If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then
                    btnReprintInvoice.PerformClick()
                End If
                If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then
                    btnVoidInvoice.PerformClick()
                End If
                If e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then
                    btnReprintDeliveryDocument.PerformClick()
                End If
                If e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then
                    btnVoidDeliveryDocument.PerformClick()
                End If
                If e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then
                    btnReceivePayment.PerformClick()
                End If
                If e.KeyCode = Keys.D7 Or e.KeyCode = Keys.NumPad7 Then
                    btnReprintReceivePayment.PerformClick()
                End If
                If e.KeyCode = Keys.D8 Or e.KeyCode = Keys.NumPad8 Then
                    btnVoidReceivePayment.PerformClick()
                End If
                If e.KeyCode = Keys.F1 Then btnHelp.PerformClick()
                If e.KeyCode = Keys.Escape Then btnReturn.PerformClick()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub


    Private Sub MenuCustomerInvoice_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            lblCopyright.Caption = "© " & Startup.objConfiguration.Copyright
            lblCompany.Text = Startup.objConfiguration.prptCoopName
            lblVersion.Caption = "Energy Trac Version: " & Startup.objConfiguration.VersionNumber
            ' Shortcut prefixes depend on this setting; the clock runs either way.
            If Startup.objConfiguration.ShowShortCutKey Then

                ' Load runs once per form instance, so each prefix is added only once; the
                ' numbering here must stay in step with the key mapping in KeyDown.
                btnInvoiceCustomer.Text = " 1 - " & btnInvoiceCustomer.Text
                btnReprintInvoice.Text = " 2 - " & btnReprintInvoice.Text
                btnVoidInvoice.Text = " 3 - " & btnVoidInvoice.Text
                btnReprintDeliveryDocument.Text = " 4 - " & btnReprintDeliveryDocument.Text
                btnVoidDeliveryDocument.Text = " 5 - " & btnVoidDeliveryDocument.Text
                btnReceivePayment.Text = " 6 - " & btnReceivePayment.Text
                btnReprintReceivePayment.Text = " 7 - " & btnReprintReceivePayment.Text
                btnVoidReceivePayment.Text = " 8 - " & btnVoidReceivePayment.Text
                btnReturn.Caption = "Esc - " & btnReturn.Caption
            End If
            ' Sets the time at once instead of waiting for Timer1's first tick; "hh:mm tt" is a
            ' 12-hour clock, so 14:05 shows as 02:05 PM.
            lblTime.Text = Date.Now.ToString("hh:mm tt")
            Timer1.Enabled = True
            btnInvoiceCustomer.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub lblDate_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lblDate.TextChanged
        ' Any text assigned to the label is replaced by today's date, which is converted to text
        ' implicitly, so the label shows the current day whatever was set.
        lblDate.Text = Date.Now.Date
    End Sub

    ''' <summary>
    ''' The designer's placeholder time raises this during InitializeComponent, so the label shows
    ''' the build time until Timer1 first ticks.
    ''' </summary>
    Private Sub lblTime_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lblTime.TextChanged
        ' Overwrites whatever was assigned with the current time in the same format Timer1_Tick
        ' and Load use.
        lblTime.Text = Date.Now.ToString("hh:mm tt")
    End Sub

    Private Sub btnReturn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick
        Try
            ' A failure while closing is only logged; no message box is shown.
            Close()
        Catch ex As Exception
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnReceivePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceivePayment.Click
        Dim objRecievePayment As New ReceivePayment
        Try
            objRecievePayment.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If objRecievePayment IsNot Nothing Then objRecievePayment.Dispose()
        End Try
    End Sub

    Private Sub btnVoidInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoidInvoice.Click

        ' ReprintType is the only value that differs among the six InvoiceVoid handlers, so it has
        ' to be set before ShowDialog.
        Dim objReprintReports As New InvoiceVoid
        Try
            ' The wait cursor stays for as long as the dialog is open; the Finally restores it
            ' even if ShowDialog throws.
            Me.Cursor = Cursors.WaitCursor
            objReprintReports.ReprintType = "Invoices"
            objReprintReports.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If objReprintReports IsNot Nothing Then objReprintReports.Dispose()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnVoidDeliveryDocument_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoidDeliveryDocument.Click
        Dim objReprintReports As New InvoiceVoid
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The void variant uses the singular "Delivery Document", while the reprint handler
            ' uses "Reprint Delivery Documents".
            objReprintReports.ReprintType = "Delivery Document"
            objReprintReports.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If objReprintReports IsNot Nothing Then objReprintReports.Dispose()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnVoidReceivePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoidReceivePayment.Click
        Dim objVoidPayment As New InvoiceVoid
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Payment voids are selected with "Receipts", matching the receipt reprint handler's
            ' "ReprintReceipts".
            objVoidPayment.ReprintType = "Receipts"
            objVoidPayment.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If objVoidPayment IsNot Nothing Then objVoidPayment.Dispose()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnReprintInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprintInvoice.Click
        Dim objReprintReports As New InvoiceVoid
        Try
            Me.Cursor = Cursors.WaitCursor
            objReprintReports.ReprintType = "ReprintInvoices"
            objReprintReports.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If objReprintReports IsNot Nothing Then objReprintReports.Dispose()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnReprintDeliveryDocument_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprintDeliveryDocument.Click
        Dim objReprintReports As New InvoiceVoid
        Try
            Me.Cursor = Cursors.WaitCursor
            objReprintReports.ReprintType = "Reprint Delivery Documents"
            objReprintReports.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If objReprintReports IsNot Nothing Then objReprintReports.Dispose()
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    Private Sub btnReprintReceivePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprintReceivePayment.Click

        Dim objReprintReports As New InvoiceVoid
        Try
            Me.Cursor = Cursors.WaitCursor
            objReprintReports.ReprintType = "ReprintReceipts"
            objReprintReports.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If objReprintReports IsNot Nothing Then objReprintReports.Dispose()
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Sub btnAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        Dim objAbout As New About
        Try
            ' Keeps the modal About box from getting its own taskbar entry.
            objAbout.ShowInTaskbar = False
            objAbout.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If objAbout IsNot Nothing Then objAbout.Dispose()
        End Try
    End Sub
    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens the compiled help file in the HelpFiles folder beside the executable, at this
            ' menu's topic page; failures are only logged.
            Help.ShowHelp(Me, Application.StartupPath + "\HelpFiles\ETHelp.chm", "etinvrecmenu.htm")
        Catch ex As Exception
            WriteLog("Menu CustomerInvoice: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Keeps the clock label current on every tick after Load enables the timer.
        lblTime.Text = Date.Now.ToString("hh:mm tt")
    End Sub

    ''' <summary>
    ''' Prepares the shared writer for one log entry; WriteLog calls it before each write and
    ''' CloseFile after, so the file is never left open between entries.
    ''' </summary>
    Public Sub OpenFile()
        Try
            Dim strPath As String
            ' Creates the ETLogs folder under the startup path on first use, so the FileStream
            ' below has a directory to write into.
            If Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' One file per day: the short date with its slashes replaced by underscores forms the
            ' name, so a "M/d/yyyy" date yields "ETLogs-M_d_yyyy.log".
            strPath = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            ' An existing file for the day is opened for appending so earlier entries are kept;
            ' otherwise a new file is created.
            If File.Exists(strPath) Then
                ' append to the existing file
                fileStream = New System.IO.FileStream(strPath, System.IO.FileMode.Append, System.IO.FileAccess.Write)
            Else
                fileStream = New System.IO.FileStream(strPath, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            End If
            ' create a writer and open the file
            streamWriter = New System.IO.StreamWriter(fileStream)
        Catch ex As Exception
            ' On failure the shared fields keep their previous values, so the WriteLine that
            ' follows in WriteLog throws and its catch path runs.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Each call opens the day's file, writes one entry and closes it, so entries from separate
    ''' errors land in the same daily file in call order.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            ' An entry is the current date and time, two spaces and the text, followed by a dashed
            ' separator line.
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub CloseFile()
        Try
            ' Closing the writer first flushes its buffered text to the file before the stream is
            ' closed.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            ' Passing True requests file and line information, which is only present when symbol
            ' files are available.
            Dim st As New StackTrace(ex1, True)
            ' The last frame of an exception's trace belongs to the method whose catch received
            ' it, so the number reported is the line of the failing call inside that try block.
            Dim sf As StackFrame = st.GetFrame(st.FrameCount - 1)
            ' Get the line number from the stack frame
            Dim line As Integer = sf.GetFileLineNumber()
            ' Returns "0" when the frame has no line information.
            Return Convert.ToString(line)
        Catch ex As Exception
            ' Any failure here, such as no usable frame, returns this text, so logging from inside
            ' a catch block never throws from this call.
            Return "Line Number not found."
        End Try
    End Function
End Class
