' Serves as the inter-department transfer menu. Number keys and buttons open the ticket write,
' reprint and void dialogs, and a timer keeps the clock label current. Each button handler creates
' a modal dialog in a Using block, sets a mode string on either the shared
' Startup.objConfiguration or the dialog itself, and shows it. Failures are shown to the user and
' passed to WriteLog, which calls OpenFile, writes, then calls CloseFile through two shared stream
' fields. FindLineNumber supplies the line number included in each log entry.
Imports System.IO
Partial Public Class MenuInterDepartmentTransfer
    Inherits _Base

    ''' <summary>
    ''' Shared by every instance of the form. OpenFile sets these fields and CloseFile releases
    ''' them, so they hold an open file only during a WriteLog call.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter

    Private Sub MenuInterDepartmentTransfer_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Lets pending window messages run before the key is handled.
        Application.DoEvents()
        Try
            ' Shortcuts work only when the configuration enables them, which is the same condition
            ' that adds the numbered captions in Load. Each check is an independent If, and each
            ' key maps to at most one button.
            If Startup.objConfiguration.ShowShortCutKey = True Then
                ' The top-row digit and the keypad digit trigger the same button. PerformClick
                ' runs the same handler as a mouse click, including that handler's own error
                ' handling.
                If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then '1
                    btnWriteTransferTicket.PerformClick()
                End If
                If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then
                    btnReprintTransferTicket.PerformClick()
                End If
                If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then
                    btnVoidTransferTicket.PerformClick()
                End If
                If e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then
                    btnRecordLineFlushPumpAround.PerformClick()
                End If
                If e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then
                    btnReprintLineFlushTicket.PerformClick()
                End If
                If e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then
                    btnVoidLineFlushTicket.PerformClick()
                End If
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                If e.KeyCode = Keys.Escape Then
                    btnReturn.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub MenuInterDepartmentTransfer_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try

            ' These labels are filled from the shared configuration, so the configuration must
            ' already be loaded when this form opens.
            lblCopyright.Caption = "© " & Startup.objConfiguration.Copyright

            lblCompany.Text = Startup.objConfiguration.prptCoopName

            lblVersion.Caption = "Energy Trac Version: " & Startup.objConfiguration.VersionNumber

            ' The numbers prefixed here are the keys handled in KeyDown. Changing one without the
            ' other leaves a caption that no longer matches its key.
            If Startup.objConfiguration.ShowShortCutKey = True Then
                btnWriteTransferTicket.Text = " 1 - " & btnWriteTransferTicket.Text
                btnReprintTransferTicket.Text = " 2 - " & btnReprintTransferTicket.Text
                btnVoidTransferTicket.Text = " 3 - " & btnVoidTransferTicket.Text
                btnRecordLineFlushPumpAround.Text = " 4 - " & btnRecordLineFlushPumpAround.Text
                btnReprintLineFlushTicket.Text = " 5 - " & btnReprintLineFlushTicket.Text
                btnVoidLineFlushTicket.Text = " 6 - " & btnVoidLineFlushTicket.Text
                btnReturn.Caption = "Esc - " & btnReturn.Caption
            End If

            ' The time is shown at once, and the timer then refreshes it on each tick.
            lblTime.Text = DateTime.Now.ToString("hh:mm tt")
            Timer1.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub lblDate_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblDate.TextChanged
        Try
            ' Any text assigned to the date label is replaced with today's date, so the label ends
            ' up showing the current day whatever was written to it.
            Me.lblDate.Text = Date.Now.Date
        Catch ex As Exception
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    Private Sub lblTime_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblTime.TextChanged

        Try
            ' Same pattern for the time, shown on a 12-hour clock with AM/PM, such as "02:05 PM".
            ' Timer1 ticks also pass through here when they set the label.
            Me.lblTime.Text = DateTime.Now.ToString("hh:mm tt")
        Catch ex As Exception
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnReturn_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnWriteTransferTicket_Click(sender As System.Object, e As System.EventArgs) Handles btnWriteTransferTicket.Click
        ' The write and line-flush buttons open the same TransferTicketWrite dialog. The only
        ' difference between them is the TransferOrLFPA value stored on the shared configuration
        ' before the dialog is created.
        Startup.objConfiguration.TransferOrLFPA = "Transfer"
        Using window As New TransferTicketWrite()
            Try
                Startup.objConfiguration.TransferOrLFPA = "Transfer"
                window.ShowDialog()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
        End Using
    End Sub

    Private Sub btnRecordLineFlushPumpAround_Click(sender As System.Object, e As System.EventArgs) Handles btnRecordLineFlushPumpAround.Click


        ' "LFPA" selects the line flush / pump around mode of the same dialog. The wait cursor is
        ' reset in Finally even if ShowDialog throws.
        Startup.objConfiguration.TransferOrLFPA = "LFPA"

        Using window As New TransferTicketWrite()
            Try
                Me.Cursor = Cursors.WaitCursor
                window.ShowDialog()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End Using

    End Sub

    Private Sub btnReprintTransferTicket_Click(sender As System.Object, e As System.EventArgs) Handles btnReprintTransferTicket.Click
        ' All reprint and void actions use InvoiceVoid. The action is chosen by the pair of
        ' TransferOrLFPA and ReprintType set on the instance before ShowDialog. Using disposes the
        ' dialog after it closes.
        Using window As New InvoiceVoid()
            Try
                Me.Cursor = Cursors.WaitCursor
                window.TransferOrLFPA = "Transfer"
                window.ReprintType = "ReprintTransferTicket"
                window.ShowDialog()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End Using
    End Sub

    Private Sub btnReprintLineFlushTicket_Click(sender As System.Object, e As System.EventArgs) Handles btnReprintLineFlushTicket.Click
        Using window As New InvoiceVoid()
            Try
                Me.Cursor = Cursors.WaitCursor
                window.TransferOrLFPA = "LFPA"
                window.ReprintType = "ReprintTransferTicket"
                window.ShowDialog()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End Using
    End Sub

    Private Sub btnVoidTransferTicket_Click(sender As System.Object, e As System.EventArgs) Handles btnVoidTransferTicket.Click
        ' Void differs from reprint only in the ReprintType string passed to the same dialog.
        Using window As New InvoiceVoid()
            Try
                Me.Cursor = Cursors.WaitCursor
                window.TransferOrLFPA = "Transfer"
                window.ReprintType = "VoidTransferTicket"
                window.ShowDialog()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End Using
    End Sub

    Private Sub btnVoidLineFlushTicket_Click(sender As System.Object, e As System.EventArgs) Handles btnVoidLineFlushTicket.Click
        Using window As New InvoiceVoid()
            Try
                Me.Cursor = Cursors.WaitCursor
                window.TransferOrLFPA = "LPFA"
                window.ReprintType = "VoidTransferTicket"
                window.ShowDialog()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End Using
    End Sub

    Private Sub btnAbout_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        Using window As New About()
            Try
                ' Keeps the About dialog out of the taskbar while it is shown modally over this
                ' menu.
                window.ShowInTaskbar = False
                window.ShowDialog()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
        End Using
    End Sub

    Private Sub btnHelp_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        ' Opens the ettrmenu.htm topic inside the CHM file under HelpFiles in the start-up folder.
        ' A failure is only logged, not shown to the user.
        Try
            'Ref: http://stackoverflow.com/questions/316480/launch-a-chm-file-programmatically-in-vb-net
            System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "ettrmenu.htm")
        Catch ex As Exception
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Runs only after Load enables Timer1, and keeps the clock in the same format as the initial
    ''' value.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Me.lblTime.Text = DateTime.Now.ToString("hh:mm tt")
    End Sub

    ''' <summary>
    ''' Opens today's log file for writing and stores the streams in the shared fields for WriteLog
    ''' to use.
    ''' </summary>
    Public Sub OpenFile()
        Dim strLogFileName As String
        Try
            ' The log folder is created on demand under the start-up folder.
            If System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If

            ' Slashes in the culture's short date become underscores. Every call on the same day
            ' therefore targets the same file, and a new file starts each day.
            strLogFileName = Application.StartupPath + "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") + ".log"

            ' An existing file is opened for appending, so earlier entries are kept.
            If File.Exists(strLogFileName) Then
                fileStream = New FileStream(strLogFileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strLogFileName, FileMode.Create, FileAccess.Write)
            End If

            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception

            ' A failure here is shown as a message and not logged, since logging is what failed.
            ' The shared fields keep whatever they held before.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        End Try
    End Sub

    Public Sub WriteLog(ByVal strComments As String)
        Try
            ' Each entry opens, writes and closes the file, so nothing stays open between entries
            ' and the text is on disk once this returns. CloseFile relies on the streams that
            ' OpenFile just assigned.
            OpenFile()
            ' Each entry is the current date and time, two spaces and the text, followed by a
            ' dashed separator line.
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Public Sub CloseFile()
        Try
            ' Closing the writer first flushes its buffered text into the file stream before the
            ' stream itself is closed.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the line number as text, for appending to log messages.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            ' Passing True asks for file and line information, which is available only when debug
            ' symbols are present. Without symbols, GetFileLineNumber gives 0, so "0" is returned.
            Dim trace As New System.Diagnostics.StackTrace(ex1, True)
            ' Frames run outward from where the exception was thrown, which is index 0. The last
            ' frame is therefore the outermost method in the trace, normally the one whose catch
            ' block called this function.
            Dim frame As System.Diagnostics.StackFrame = _
                          trace.GetFrame(trace.FrameCount - 1)
            Dim line As Integer = frame.GetFileLineNumber()
            Return Convert.ToString(line)
        Catch ex As Exception
            ' Any failure yields this fixed text instead of a number. One example is a trace with
            ' no frames, where GetFrame returns Nothing and reading its line throws.
            Return "Line Number not found."
        End Try
    End Function
End Class
