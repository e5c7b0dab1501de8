' Setup menu form whose buttons open modal dialogs, several of them only after a password prompt
' accepts the master or daily password held in objConfiguration. When shortcut keys are enabled,
' Load prefixes button captions with their key and KeyDown turns digit, function and Escape keys
' into clicks on the matching buttons. Each handler reports failures in a message box and through
' WriteLog. WriteLog opens the day's log file, writes one entry and closes it again, passing the
' stream and writer through two Shared fields, so OpenFile must run before writing and CloseFile
' after. Timer1 keeps a clock label current.
Imports System.IO

Public Class MenuSetup
    ''' <summary>
    ''' Shared by every instance of the form; OpenFile replaces it on each WriteLog call and
    ''' CloseFile closes it, so it holds an open stream only between those two calls.
    ''' </summary>
    Public Shared fileStream As FileStream
    ''' <summary>
    ''' Wraps fileStream; closing it in CloseFile flushes the entry's text into the stream before
    ''' the stream itself is closed.
    ''' </summary>
    Public Shared streamWriter As StreamWriter

    Private Sub btnChangeTicketMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeTicketMessage.Click
        ' The dialog is built before the Try so the Finally block can dispose it whether
        ' ShowDialog returns normally or throws.
        Dim f As New ChangeTicketMessage
        Try
            f.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' The entry joins the message, the stack trace and the number returned by
            ' FindLineNumber into one string; every handler in the form logs in this same format.
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here
            ' explicitly.
            If Not f Is Nothing Then f.Dispose()
        End Try

    End Sub

    Private Sub btnChangeTicketControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim obj As New ChangeTicketControl
        Dim objTest As New EnterPassword
        ' The prompt runs first, and the typed text is then read back from
        ' objConfiguration.EnteredPassword.
        objTest.ShowDialog()
        Try
            ' The comparison ignores case and surrounding spaces, so an entry of " abc " matches a
            ' stored "ABC"; either the master or the daily password grants access.
            If Trim(UCase(objConfiguration.EnteredPassword)) = Trim(UCase(objConfiguration.MasterPassword)) Or Trim(UCase(objConfiguration.EnteredPassword)) = Trim(UCase(objConfiguration.DailyPassword)) Then
                obj.ShowDialog()
            Else
                ' When CanclePassword converts to True, the denial message is not shown and the
                ' menu simply stays open.
                If Not CBool(objTest.CanclePassword) Then
                    MessageBox.Show("The password entered is incorrect. Access denied.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not obj Is Nothing Then obj.Dispose()
            If Not objTest Is Nothing Then objTest.Dispose()
        End Try
    End Sub

    Private Sub btnChangePSRConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangePSRConfiguration.Click
        Dim obj As New MenuSecuredSetup
        Dim objTest As New EnterPassword
        objTest.ShowDialog()
        Try
            ' An empty entry skips both the dialog and the denial message, so closing the prompt
            ' without typing shows nothing.
            If objConfiguration.EnteredPassword <> "" Then
                If Trim(UCase(objConfiguration.EnteredPassword)) = Trim(UCase(objConfiguration.MasterPassword)) Or Trim(UCase(objConfiguration.EnteredPassword)) = Trim(UCase(objConfiguration.DailyPassword)) Then
                    obj.ShowDialog()
                Else
                    If Not CBool(objTest.CanclePassword) Then
                        MessageBox.Show("The password entered is incorrect. Access denied.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Running MenuSetup_Load again re-reads the configuration and reapplies labels and
            ' captions after the secured dialog closes; the " 1 - " test in Load keeps the key
            ' prefixes from being added a second time.
            If objConfiguration.EnableShortcutkey = "Yes" Then Me.MenuSetup_Load(sender, e)
            ' Cleared after every attempt so the next prompt and check start from an empty value
            ' instead of this entry.
            objConfiguration.EnteredPassword = ""
            If Not objTest Is Nothing Then objTest.Dispose()
            If Not obj Is Nothing Then obj.Dispose()
        End Try
    End Sub
    Private Sub btnChangeProductPrices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeProductPrices.Click
        Dim obj As New ChangeProductPrices
        Dim objTest As New EnterPassword
        objTest.ShowDialog()
        Try
            If objConfiguration.EnteredPassword <> "" Then
                If Trim(UCase(objConfiguration.EnteredPassword)) = Trim(UCase(objConfiguration.MasterPassword)) Or Trim(UCase(objConfiguration.EnteredPassword)) = Trim(UCase(objConfiguration.DailyPassword)) Then
                    obj.ShowDialog()
                Else
                    If Not CBool(objTest.CanclePassword) Then
                        MessageBox.Show("The password entered is incorrect. Access denied.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Cleared here as well, so this entry cannot satisfy a later password check.
            objConfiguration.EnteredPassword = ""
            If Not objTest Is Nothing Then objTest.Dispose()
            If Not obj Is Nothing Then obj.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The Escape shortcut in KeyDown reaches this handler through PerformClick.
    ''' </summary>
    Private Sub btnReturn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick

        Try
            Me.Close()
        Catch ex As Exception
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub MenuSetup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MenuSetup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Pending window messages are processed before the key itself is handled.
        Application.DoEvents()
        Try
            ' Keys act only when ShowShortCutKey is set; the mapping matches the prefixes Load
            ' writes onto the captions, and the top-row digit and the keypad digit are treated
            ' alike.
            If Startup.objConfiguration.ShowShortCutKey = True Then


                ' The tests are separate Ifs rather than ElseIf, but each compares against
                ' different keys, so one key press clicks at most one button.
                If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then
                    btnChangeTicketMessage.PerformClick()
                End If
                If e.KeyCode = Keys.D8 Or e.KeyCode = Keys.NumPad8 Then
                    btnChangePSRConfiguration.PerformClick()
                End If
                If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then
                    btnChangeProductPrices.PerformClick()
                End If
                If e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then
                    btnReprintRebuildMenu.PerformClick()
                End If
                If e.KeyCode = Keys.D7 Or e.KeyCode = Keys.NumPad7 Then
                    btnBackupDatabase.PerformClick()
                End If
                If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then
                    btnEditSubstituteProducts.PerformClick()
                End If
                If e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then
                    btnEditFavoriteItems.PerformClick()
                End If
                ' F1 opens help, F2 the import/export item and Escape the return item.
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                If e.KeyCode = Keys.F2 Then
                    btnImportExport.PerformClick()
                End If
                If e.KeyCode = Keys.Escape Then
                    btnReturn.PerformClick()
                End If
                If e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then
                    BtnEditProductsCode.PerformClick()
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub MenuSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' With no meters configured, product code editing is disabled on this form.
            If objConfiguration.NumberOfMeters = 0 Then
                BtnEditProductsCode.Enabled = False
            End If

            lblCopyright.Caption = "© " & objConfiguration.Copyright
            objConfiguration.LaptopConfiguration()
            lblCompany.Text = objConfiguration.prptCoopName
            lblVersion.Caption = "Energy Trac Version: " & objConfiguration.VersionNumber
            ' With shortcuts on, each caption gets a prefix matching KeyDown, so "Change Product
            ' Prices" becomes " 2 - Change Product Prices".
            If objConfiguration.ShowShortCutKey = True Then
                ' Load can run more than once, since btnChangePSRConfiguration_Click calls it from
                ' its Finally block. If the first caption already carries its prefix, all
                ' prefixing is skipped, which avoids captions such as " 1 -  1 - Change Ticket
                ' Message".
                If btnChangeTicketMessage.Text.Contains(" 1 - ") Then
                Else
                    btnChangeTicketMessage.Text = " 1 - " & btnChangeTicketMessage.Text
                    btnChangePSRConfiguration.Text = " 8 - " & btnChangePSRConfiguration.Text
                    btnChangeProductPrices.Text = " 2 - " & btnChangeProductPrices.Text
                    btnReprintRebuildMenu.Text = " 6 - " & btnReprintRebuildMenu.Text
                    btnBackupDatabase.Text = " 7 - " & btnBackupDatabase.Text
                    btnEditSubstituteProducts.Text = " 3 - " & btnEditSubstituteProducts.Text
                    btnEditFavoriteItems.Text = " 4 - " & btnEditFavoriteItems.Text
                    BtnEditProductsCode.Text = " 5 - " & BtnEditProductsCode.Text
                    btnReturn.Caption = "Esc - " & btnReturn.Caption
                    btnImportExport.Caption = "F2 - " & btnImportExport.Caption

                End If

            Else
                ' With shortcuts off, the captions are reset to fixed text, which also removes
                ' prefixes added by an earlier run of Load.
                btnChangeTicketMessage.Text = "Change Ticket Message"
                ' The doubled ampersand displays as a single "&", because a lone ampersand in
                ' control text marks a mnemonic key.
                btnChangePSRConfiguration.Text = "Secured Setup && Utilities  "
                btnChangeProductPrices.Text = "Change Product Prices"
                btnReprintRebuildMenu.Text = "Reprint / Rebuild Menu"
                btnBackupDatabase.Text = "Backup Database"
                btnEditSubstituteProducts.Text = "Edit Substitute Products"
                btnEditFavoriteItems.Text = "Edit Favorite Items"
                BtnEditProductsCode.Text = "Edit  Products code"
                btnReturn.Caption = "Return"
            End If

            ' The time is written once here so the label is correct before the first Timer1 tick.
            lblTime.Text = Date.Now.ToString("hh:mm tt")
            Timer1.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub lblDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDate.TextChanged

        Try
            ' Any change to the date label is replaced with today's date, turned into text using
            ' the current culture.
            lblDate.Text = Date.Now.Date
        Catch ex As Exception
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub lblTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTime.TextChanged

        Try
            ' Whatever is written to the time label is overwritten with the current time in
            ' 12-hour form with AM/PM, for example "03:05 PM".
            lblTime.Text = Date.Now.ToString("hh:mm tt")
        Catch ex As Exception
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnReprintRebuildMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprintRebuildMenu.Click
        Dim frmRebuildMenu As New MenuReprintRebuild
        Try
            frmRebuildMenu.ShowInTaskbar = False
            frmRebuildMenu.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not frmRebuildMenu Is Nothing Then frmRebuildMenu.Dispose()
        End Try
    End Sub
    Private Sub btnEditSubstituteProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditSubstituteProducts.Click
        Dim obj As New EditSubstituteProduct
        Try
            ' Kept off the taskbar so it appears only as a modal child of this menu.
            obj.ShowInTaskbar = False
            obj.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not obj Is Nothing Then obj.Dispose()
        End Try
    End Sub
    Private Sub btnEditFavoriteItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim obj As New EditSubstituteProduct
        Try
            obj.ShowInTaskbar = False
            obj.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not obj Is Nothing Then obj.Dispose()
        End Try
    End Sub

    Private Sub btnEditFavoriteItems_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditFavoriteItems.Click
        Dim obj As New EditFavoriteItem
        Try
            obj.ShowInTaskbar = False
            obj.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not obj Is Nothing Then obj.Dispose()
        End Try
    End Sub

    Private Sub btnBackupDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackupDatabase.Click
        Dim obj As New BackupDatabase
        Try
            ' The backup dialog opens only after the user answers Yes. No leaves through Exit Try,
            ' which still runs Finally and disposes the unused form.
            If MessageBox.Show("You will now back up your database and files." & vbCrLf & "Do you want to continue?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                obj.ShowDialog()
                ' This confirmation appears once the backup dialog has closed.
                MessageBox.Show("The database and files have been backed up.  Thank you.....", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Exit Try
            End If

        Catch ex As Exception
            ' In this handler a failure is only logged, with no message box.
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not obj Is Nothing Then obj.Dispose()
        End Try
    End Sub
    Private Sub btnAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        Dim frmAbout As New About
        Try
            frmAbout.ShowInTaskbar = False
            frmAbout.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not frmAbout Is Nothing Then frmAbout.Dispose()
        End Try
    End Sub
    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick

        Try
            ' The path is built from the executable's folder; ShowHelp opens the compiled help
            ' file at the topic named by the third argument.
            Dim path As String = Application.StartupPath & "\HelpFiles\ETHelp.chm"
            Help.ShowHelp(Me, path, "etsetupmenu.htm")
        Catch ex As Exception
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExport.ItemClick
        Dim obj As New TestData
        Dim objTest As New EnterPassword
        objTest.ShowDialog()
        Try
            ' Same case-insensitive, space-trimmed match against the master or daily password as
            ' the other protected buttons.
            If Trim(UCase(objConfiguration.EnteredPassword)) = Trim(UCase(objConfiguration.MasterPassword)) Or Trim(UCase(objConfiguration.EnteredPassword)) = Trim(UCase(objConfiguration.DailyPassword)) Then
                obj.ShowDialog()
            Else
                If Not CBool(objTest.CanclePassword) Then
                    MessageBox.Show("The password entered is incorrect. Access denied.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            objConfiguration.EnteredPassword = ""
            If Not objTest Is Nothing Then objTest.Dispose()
            If Not obj Is Nothing Then obj.Dispose()
        End Try
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick rewrites the clock label in the same "hh:mm tt" format used at load.
        lblTime.Text = Date.Now.ToString("hh:mm tt")
    End Sub

    '' The bottom functions enables the addition of text to the error Log that also offers the ability to review a stack trace.

    Public Sub OpenFile()
        Dim filepath As String
        Try

            ' The ETLogs folder under the executable's folder is created on first use.
            If Not Directory.Exists(Application.StartupPath & "\ETLogs") Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If

            ' Slashes in the short date become underscores so the date can sit in a file name. The
            ' name follows the current culture's date format, and all entries from one day go to
            ' the same file.
            filepath = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"

            ' An existing file is opened for appending so the day's earlier entries are kept;
            ' otherwise a new file is created. Both modes open the file for writing only.
            If File.Exists(filepath) Then
                fileStream = New FileStream(filepath, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(filepath, FileMode.Create, FileAccess.Write)
            End If
            ' Stored in the Shared field so that WriteLog and CloseFile use this same writer.
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            ' The failure is reported to the user and not rethrown, and the fields keep whatever
            ' they held before.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Each entry is opened, written and closed in one call, so nothing stays open between entries.
    ''' An entry is the current date and time, two spaces and the text, followed by a separator
    ''' line.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            ' Order matters here: OpenFile sets the Shared writer that the two WriteLine calls and
            ' CloseFile rely on.
            Call OpenFile()
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            Call CloseFile()
        Catch ex As Exception
            ' A failure while opening, writing or closing ends in a message box, so a logging
            ' problem is not raised into the handler that was reporting an error.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''Close File
    Public Sub CloseFile()
        Try
            ' The writer is closed first so its buffered text is flushed into the stream before
            ' the stream itself is closed.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a stack trace from the exception with file information included and reports the line
    ''' number of its last frame, the outermost method the exception passed through.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim trace As New System.Diagnostics.StackTrace(ex1, True)
            Dim frame As System.Diagnostics.StackFrame = trace.GetFrame(trace.FrameCount - 1)
            ' GetFileLineNumber gives 0 when line information is unavailable, so "0" can come back
            ' instead of the fallback text.
            Dim line As Int32 = frame.GetFileLineNumber()
            Return Convert.ToString(line)
        Catch ex As Exception
            ' Any failure while building or reading the trace returns this text in place of a
            ' number.
            Return "Line Number not found."
        End Try
    End Function
    Private Sub BtnEditProductsCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEditProductsCode.Click
        Dim obj As New EditProductCodes
        Try
            ' Kept off the taskbar and disposed in Finally, following the same pattern as the
            ' other unprotected dialogs.
            obj.ShowInTaskbar = False
            obj.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu Setup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not obj Is Nothing Then obj.Dispose()
        End Try
    End Sub
End Class
