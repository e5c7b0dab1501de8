' Serves as a menu form that opens the rebuild and reprint dialogs modally, shows a running clock
' and the date, and logs any exception to a daily file under the application folder. When the
' configuration's ShowShortCutKey flag is on, Load prefixes button captions with 1, 2, 3 and Esc,
' and KeyDown maps the same keys to PerformClick on those buttons, so the two handlers must be
' kept in step. Every handler reports failures through WriteLog, which calls OpenFile, writes,
' then calls CloseFile. The shared fileStream and streamWriter fields carry the open file from
' OpenFile to CloseFile.
Imports System.IO

Public Class MenuReprintRebuild
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim dlgRebuildSalesJournal As New RebuildSalesJournal
        Try
            ' The wait cursor stays set while the modal dialog is open. The Finally block restores
            ' it and disposes the dialog even when ShowDialog throws.
            Me.Cursor = Cursors.WaitCursor
            dlgRebuildSalesJournal.ShowInTaskbar = False
            dlgRebuildSalesJournal.ShowDialog()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu ReprintRebild: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not dlgRebuildSalesJournal Is Nothing Then
                dlgRebuildSalesJournal.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' "hh:mm tt" gives 12-hour time with an AM/PM marker, so 14:05 shows as "02:05 PM".
        lblTime.Text = Date.Now().ToString("hh:mm tt")
    End Sub


    Private Sub lblDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDate.TextChanged
        ' Whatever text is assigned, the handler overwrites it with today's date, which Visual
        ' Basic converts to a string implicitly.
        lblDate.Text = Date.Now().Date
    End Sub

    Private Sub btnCustomerInvoicing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomerInvoicing.Click
        Dim dlgInvoiceVoid As New InvoiceVoid
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The shared configuration is set before ShowDialog, so the value is in place while
            ' the dialog runs. Nothing here resets it afterwards, so it stays "LFPA" once the
            ' dialog closes.
            Startup.objConfiguration.TransferOrLFPA = "LFPA"
            dlgInvoiceVoid.ReprintType = "Sales Journal"
            dlgInvoiceVoid.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu ReprintRebild: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not dlgInvoiceVoid Is Nothing Then
                dlgInvoiceVoid.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnInterDepartmentTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInterDepartmentTransfer.Click
        Dim dlgRebuildDriverFile As New RebuildDriverFile
        Try
            Me.Cursor = Cursors.WaitCursor
            dlgRebuildDriverFile.ShowInTaskbar = False
            dlgRebuildDriverFile.ShowDialog()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu ReprintRebild: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not dlgRebuildDriverFile Is Nothing Then
                dlgRebuildDriverFile.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnReturn_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            WriteLog("Menu ReprintRebild: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub MenuReprintRebuild_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Pending window messages are processed before the key is acted on.
        Application.DoEvents()
        Try
            ' Keys 1, 2 and 3 (top row or numeric keypad) match the " 1 - ", " 2 - " and " 3 - "
            ' captions that Load adds under the same flag. F1 and Esc go to the help and return
            ' bar items.
            If objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then
                    Me.btnCustomerInvoicing.PerformClick()
                End If
                If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then
                    Me.btnInterDepartmentTransfer.PerformClick()
                End If
                If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then
                    Me.SimpleButton1.PerformClick()
                End If

                If e.KeyCode = Keys.F1 Then
                    Me.btnHelp.PerformClick()
                End If
                If e.KeyCode = Keys.Escape Then
                    Me.btnReturn.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu ReprintRebild: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub MenuReprintRebuild_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The captions and company name come from the shared configuration object, so this
            ' form must load after that object has been filled.
            Me.lblCopyright.Caption = "© " & objConfiguration.Copyright
            Me.lblCompany.Text = objConfiguration.prptCoopName
            Me.lblVersion.Caption = "Energy Trac Version: " & objConfiguration.VersionNumber

            ' Each prefix is prepended to the current caption, so it is applied once per form
            ' load. F1 gets no caption prefix even though KeyDown handles it.
            If objConfiguration.ShowShortCutKey = True Then
                Me.btnCustomerInvoicing.Text = " 1 - " & Me.btnCustomerInvoicing.Text
                Me.btnInterDepartmentTransfer.Text = " 2 - " & Me.btnInterDepartmentTransfer.Text
                Me.SimpleButton1.Text = " 3 - " & Me.SimpleButton1.Text
                Me.btnReturn.Caption = "Esc - " & Me.btnReturn.Caption
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu ReprintRebild: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub btnAbout_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        Dim dlgAbout As New About
        Try
            dlgAbout.ShowInTaskbar = False
            dlgAbout.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu ReprintRebild: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not dlgAbout Is Nothing Then
                dlgAbout.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' The second argument selects the topic page inside the compiled help file in
            ' HelpFiles. Failures are only logged, and the user sees no message.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etreprntrebldmenu.htm")
        Catch ex As Exception
            WriteLog("Menu ReprintRebild: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#Region "Errror Log Code"
    ''' <summary>
    ''' These fields are Shared, so every instance of the form uses the same stream and writer. Each
    ''' one holds the file only between OpenFile and CloseFile.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    Public Sub OpenFile()
        Try
            Dim strFullPath As String
            If Not Directory.Exists(Application.StartupPath & "\ETLogs") Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' Slashes from the short date are turned into underscores so the date can be part of a
            ' file name, giving one log file per day. The exact format follows the current
            ' culture's short date.
            strFullPath = Application.StartupPath & "\ETLogs" & "\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            ' An existing day's file is opened for appending, so earlier entries are kept.
            ' Otherwise a new file is created.
            If (File.Exists(strFullPath)) Then
                fileStream = New FileStream(strFullPath, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFullPath, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            ' If anything fails here, the fields keep whatever they held before, and the WriteLine
            ' calls that follow in WriteLog may throw.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub WriteLog(ByVal strComments As String)
        Try
            ' The file is reopened and closed for every entry, so no handle is held between log
            ' calls.
            OpenFile()
            ' Each entry is one timestamped line followed by a separator line.
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' A failure inside OpenFile, the writes or CloseFile ends up here or in those methods'
            ' own handlers.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub CloseFile()
        Try
            ' Closing the writer flushes its buffered text before the underlying stream is closed.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim lineNumber As Integer

            ' Passing True asks the trace to capture file and line information. GetFileLineNumber
            ' returns 0 when that information is not available.
            Dim trace As New StackTrace(ex1, True)

            ' The last frame of an exception's trace is the outermost method it unwound to. For an
            ' exception thrown inside a dialog and caught in a click handler, that is the click
            ' handler's line.
            Dim frame As StackFrame = trace.GetFrame(trace.FrameCount - 1)
            lineNumber = frame.GetFileLineNumber()

            FindLineNumber = Convert.ToString(lineNumber)

        Catch ex As Exception
            ' This covers an empty trace, where GetFrame returns Nothing and reading its line
            ' number throws.
            FindLineNumber = "Line Number not found."
        End Try
    End Function
#End Region
End Class
