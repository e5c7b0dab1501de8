Imports System.IO

Public Class MenuInvoicing
    ''' <summary>
    ''' Shared by every instance; OpenFile fills these fields and CloseFile closes them, so they
    ''' only hold an open file between those two calls inside WriteLog.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter

    Private Sub btnReturn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            WriteLog("Menu Invoicing: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#Region "Private procedures"

    Private Sub btnCustomerInvoicing_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomerInvoicing.Click
        Dim objCustomerInvoicing As New MenuCustomerInvoice

        Try
            ' ShowDialog blocks until the child menu closes, and a form shown this way is not
            ' disposed on close, hence the Dispose in Finally.
            objCustomerInvoicing.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Invoicing: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not objCustomerInvoicing Is Nothing Then objCustomerInvoicing.Dispose()
        End Try
    End Sub

    Private Sub MenuInvoicing_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        System.Windows.Forms.Application.DoEvents()

        Try
            ' Keys act only when shortcuts are enabled, matching the captions that the load
            ' handler prefixes under the same flag.
            If objConfiguration.ShowShortCutKey = True Then
                ' Both the top-row digit and the numeric keypad digit trigger the same button.
                If (e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1) Then
                    btnCustomerInvoicing.PerformClick()
                End If
                If (e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2) Then
                    btnInterDepartmentTransfer.PerformClick()
                End If
                ' F1 and Escape reuse the button click paths, so help and closing behave as if
                ' clicked.
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                'Esc Key'
                If e.KeyCode = Keys.Escape Then
                    btnReturn.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu Invoicing: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub MenuInvoicing_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            lblCopyright.Caption = "© " & objConfiguration.Copyright
            lblCompany.Text = objConfiguration.prptCoopName
            lblVersion.Caption = "Energy Trac Version: " & objConfiguration.VersionNumber

            ' The prefixes advertise the keys that the key-down handler accepts; without the flag
            ' both captions and keys stay plain.
            If objConfiguration.ShowShortCutKey = True Then
                btnCustomerInvoicing.Text = " 1 - " + btnCustomerInvoicing.Text
                btnInterDepartmentTransfer.Text = " 2 - " + btnInterDepartmentTransfer.Text

                btnReturn.Caption = "Esc - " + btnReturn.Caption
            End If

            ' The format gives a 12-hour clock with AM or PM, so 14:05 shows as "02:05 PM".
            lblTime.Text = Date.Now.ToString("hh:mm tt")
            ' The timer keeps the clock current. The designer sets no Interval, so the default of
            ' 100 ms applies.
            Timer1.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu Invoicing: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub lblDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDate.TextChanged
        lblDate.Text = Date.Now.Date
    End Sub

    Private Sub lblTime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTime.TextChanged
        lblTime.Text = Date.Now.ToString("hh:mm tt")
    End Sub

    Private Sub btnInterDepartmentTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInterDepartmentTransfer.Click
        Dim objInterDepartmentTransfer As New MenuInterDepartmentTransfer
        Try
            objInterDepartmentTransfer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Invoicing: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not objInterDepartmentTransfer Is Nothing Then objInterDepartmentTransfer.Dispose()
        End Try
    End Sub

    Private Sub btnAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        Dim objAboutBox As New About

        Try
            objAboutBox.ShowInTaskbar = False
            objAboutBox.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Invoicing: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not objAboutBox Is Nothing Then objAboutBox.Dispose()
        End Try

    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick

        Try
            ' Opens a fixed topic inside the compiled help file next to the executable; failures
            ' are logged but not shown to the user.
            Help.ShowHelp(Me, System.Windows.Forms.Application.StartupPath & "\HelpFiles\ETHelp.chm", "etinvrectrmenu.htm")
        Catch ex As Exception
            WriteLog("Menu Invoicing: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Rewrites the same format the load handler used, so the minute changes within one tick of
        ' the system clock.
        lblTime.Text = Date.Now.ToString("hh:mm tt")
    End Sub

    ' Error Logging Procedures
    Public Sub OpenFile()
        Dim strFilePath As String
        Try
            ' The log folder sits beside the executable and is created on first use.
            If Not Directory.Exists(Application.StartupPath & "\ETLogs") Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If

            ' Slashes from the short date are replaced with underscores so the date can be part of
            ' a file name, giving one log file per day, e.g. month/day/year becomes
            ' ETLogs-month_day_year.log.
            strFilePath = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(strFilePath) Then
                fileStream = New FileStream(strFilePath, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFilePath, FileMode.Create, FileAccess.Write)
            End If
            ' Failures in this block show a message but leave the shared fields as they were, so
            ' WriteLog's write then fails and its catch calls CloseFile.
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Each entry opens the file, writes a time-stamped line and a separator line, then closes it,
    ''' so no handle stays open between entries.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()

            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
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
            ' The writer is closed before the stream so buffered text is flushed to the file
            ' first.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Dim lineNumber As Integer
        Try
            ' Passing True asks for file and line information, which is only present when debug
            ' symbols are available; otherwise the line number comes back as 0.
            Dim trace As StackTrace = New StackTrace(ex1, True)
            ' The last frame is the one farthest from the throw point, so the reported line
            ' belongs to the outermost method in the exception's trace rather than where it was
            ' thrown.
            Dim frame As StackFrame = trace.GetFrame(trace.FrameCount - 1)

            lineNumber = frame.GetFileLineNumber
            FindLineNumber = Convert.ToString(lineNumber)
        Catch ex As Exception
            ' Any failure while reading the trace yields this text instead of a number, so the log
            ' line is still written.
            FindLineNumber = "Line Number not found."
        End Try
    End Function

#End Region
End Class
