Imports System.Net
Imports System.IO
Imports System.Threading

''' <summary>
''' Serves a secured setup menu form in which most buttons open a modal dialog and dispose it
''' afterwards, start an external program, or start a restore program and exit the application.
''' Digit keys, F1 to F3 and Escape reach the same actions through PerformClick when
''' objConfiguration.ShowShortCutKey is set. Programs started from btnLCR and btnMidcomMatrix have
''' their Exited event wired to myProcess_Exited, which raises the eventHandled flag that those
''' handlers spin on, while Buttonenable switches the menu controls off and on around the wait.
''' Handlers catch their own exceptions and pass a formatted entry to WriteLog, which opens the
''' shared log writer with OpenFile, writes, and closes it with CloseFile. MenuSetup_Load fills the
''' header labels and adds or removes the shortcut prefixes on the button texts, and
''' shortcutLabelsApplied keeps a reload from prefixing twice.
''' </summary>
Public Class MenuSecuredSetup
    Inherits Energy_Trac._Base
    ''' <summary>
    ''' Shared by every instance of the form; OpenFile replaces it on each log write and CloseFile
    ''' closes it, so it refers to an open file only between those two calls.
    ''' </summary>
    Public Shared fileStream As FileStream
    ''' <summary>
    ''' Wraps fileStream; OpenFile sets it, WriteLog writes through it and CloseFile closes it, all
    ''' within one WriteLog call.
    ''' </summary>
    Public Shared streamWriter As StreamWriter
    Private p As Process
    ''' <summary>
    ''' Set True by myProcess_Exited when a launched process exits; a handler must leave it False
    ''' before starting a process, because a True left over from an earlier launch lets the next
    ''' wait loop end at once.
    ''' </summary>
    Private eventHandled As Boolean = False
    ''' <summary>
    ''' Records whether MenuSetup_Load has already prefixed the button texts; the load can run again
    ''' from btnChangePSRConfiguration_Click, and without this flag each run would add another
    ''' prefix, giving texts such as "  1 -   1 - Change Ticket Controls".
    ''' </summary>
    Private shortcutLabelsApplied As Boolean = False

#Region "Private Function"

    ''' <summary>
    ''' Opens the Windows Control Panel through rundll32 without waiting for it (the False
    ''' argument), and reports success by reading Err.Number after On Error Resume Next has absorbed
    ''' any failure from Shell.
    ''' </summary>
    Public Function ShowControlPanel() As Boolean
        On Error Resume Next

        Shell("rundll32 shell32,Control_RunDLL", AppWinStyle.NormalFocus, False)


        ' Err.Number stays 0 unless Shell raised an error; a non-zero value becomes False, which
        ' btnChangeProductPrices_Click turns into an exception.
        If Err.Number = 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Handles btnExportImport (shortcut 3) despite its name and shows TestData modally; the
    ''' Finally disposes the dialog whether ShowDialog returned normally or threw.
    ''' </summary>
    Private Sub btnChangeTicketMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportImport.Click

        Dim frmTest As New TestData

        Try

            frmTest.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Each handler logs in this same shape: the message, the stack trace, and the line
            ' number from FindLineNumber, which is either the text of an integer or its fallback
            ' text.
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            frmTest.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Shortcut 1; shows ChangeTicketControl modally and disposes it in Finally whatever the dialog
    ''' did.
    ''' </summary>
    Private Sub btnChangeTicketControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeTicketControls.Click

        Dim obj As New ChangeTicketControl
        Try
            obj.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            obj.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Shortcut 2; once the dialog has closed or failed, the Finally can re-run MenuSetup_Load, so
    ''' label texts and shortcut prefixes pick up any change made in the dialog.
    ''' </summary>
    Private Sub btnChangePSRConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangePSRConfiguration.Click
        Dim obj As New ChangePSRConfiguration

        Try
            obj.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally


            ' The reload happens only when this setting equals "Yes"; MenuSetup_Load itself
            ' chooses prefixes by ShowShortCutKey, not by this setting, and relies on
            ' shortcutLabelsApplied so that the reload does not double them.
            If objConfiguration.EnableShortcutkey = "Yes" Then
                MenuSetup_Load(sender, e)

            End If
            obj.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Handles btnControlPanal (shortcut 4) despite its name; a False from ShowControlPanel is
    ''' turned into an exception with an empty message so it reaches the shared catch, which shows
    ''' an empty message box and logs the entry.
    ''' </summary>
    Private Sub btnChangeProductPrices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlPanal.Click

        Try
            If ShowControlPanel() = False Then
                Throw New System.Exception("")
            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Escape closes the form; a failure here is only logged, with no message box.
    ''' </summary>
    Private Sub btnReturn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Maps each digit, on the main row or the numeric pad, to one menu button and F1 to F3 and
    ''' Escape to bar items, all through PerformClick, so a shortcut runs exactly the same handler
    ''' as a mouse click. Nothing happens unless objConfiguration.ShowShortCutKey is set.
    ''' </summary>
    Private Sub MenuSetup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Pumps pending window messages before the key is handled, so queued paints and clicks are
        ' processed first.
        Application.DoEvents()
        Try
            If objConfiguration.ShowShortCutKey Then
                ' The tests are separate Ifs rather than ElseIf, but one KeyDown carries one
                ' KeyCode, so at most one action fires; for example NumPad3 matches here and
                ' clicks btnExportImport, which shows TestData.
                If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then
                    btnExportImport.PerformClick()
                End If

                If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then
                    btnChangeTicketControls.PerformClick()
                End If

                If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then
                    btnChangePSRConfiguration.PerformClick()
                End If
                If e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then
                    btnControlPanal.PerformClick()
                End If

                If e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then
                    btnLCR.PerformClick()
                End If

                If e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then
                    btnMidcomMatrix.PerformClick()
                End If

                If e.KeyCode = Keys.D7 Or e.KeyCode = Keys.NumPad7 Then
                    btnRestore.PerformClick()
                End If
                If e.KeyCode = Keys.D8 Or e.KeyCode = Keys.NumPad8 Then
                    btnClearEt.PerformClick()
                End If
                ' The function keys and Escape target bar items that are handled by ItemClick
                ' handlers, while the digits target buttons that are handled by Click handlers.
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                If e.KeyCode = Keys.F2 Then
                    btnImportExport.PerformClick()
                End If
                If e.KeyCode = Keys.F3 Then
                    btnScreenConnect.PerformClick()
                End If
                If e.KeyCode = Keys.Escape Then
                    btnReturn.PerformClick()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub MenuSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            lblCopyright.Caption = "© " & objConfiguration.Copyright
            objConfiguration.LaptopConfiguration()
            lblCompany.Text = objConfiguration.prptCoopName

            lblVersion.Caption = "Energy Trac Version: " & objConfiguration.VersionNumber
            ' Prefixes are added once: the first pass with ShowShortCutKey True sets
            ' shortcutLabelsApplied, and a later pass with the setting still True matches neither
            ' branch and leaves the texts alone. Example: a btnChangeTicketControls text of "X"
            ' becomes "  1 - X" on the first pass and stays that way.
            If objConfiguration.ShowShortCutKey = True And Not shortcutLabelsApplied Then

                Me.btnExportImport.Text = "  3 - " & Me.btnExportImport.Text

                Me.btnChangeTicketControls.Text = "  1 - " & Me.btnChangeTicketControls.Text
                Me.btnChangePSRConfiguration.Text = "  2 - " & Me.btnChangePSRConfiguration.Text
                Me.btnControlPanal.Text = "  4 - " & Me.btnControlPanal.Text
                Me.btnLCR.Text = "  5 - " & Me.btnLCR.Text
                Me.btnMidcomMatrix.Text = "  6 - " & Me.btnMidcomMatrix.Text
                Me.btnRestore.Text = "7 - " & Me.btnRestore.Text
                Me.btnClearEt.Text = "  8 - " & Me.btnClearEt.Text

                Me.btnReturn.Caption = "Esc - " & Me.btnReturn.Caption
                Me.btnImportExport.Caption = "F2 - " & Me.btnImportExport.Caption
                Me.btnScreenConnect.Caption = "F3 - " & Me.btnScreenConnect.Caption
                shortcutLabelsApplied = True
            ElseIf Not objConfiguration.ShowShortCutKey Then
                Me.btnExportImport.Text = " Import/Export Configuration"
                Me.btnChangeTicketControls.Text = " Change Ticket Controls"
                Me.btnChangePSRConfiguration.Text = " Change System Controls"
                Me.btnControlPanal.Text = " Control Panel"
                Me.btnLCR.Text = " LCR EZCommand"
                Me.btnMidcomMatrix.Text = " Mid:Com Matrix"
                Me.btnRestore.Text = "Restore Database"
                Me.btnClearEt.Text = " Clear Test Transaction"

                Me.btnReturn.Caption = "Return"
                Me.btnImportExport.Caption = "Import/Export"
                shortcutLabelsApplied = False

            End If
            ' 12-hour time with an AM/PM designator; under an en-US culture 14:05 shows as "02:05
            ' PM". Timer1_Tick repeats the same formatting.
            lblTime.Text = DateTime.Now.ToString("hh:mm tt")
            Timer1.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Any text assigned to lblDate is replaced with today's date; Date.Now.Date carries a midnight
    ''' time, which VB's Date-to-String conversion leaves out, so only the short date appears.
    ''' </summary>
    Private Sub lblDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDate.TextChanged
        Try
            lblDate.Text = Date.Now.Date
        Catch ex As Exception
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Any text assigned to lblTime is replaced with the current time in the same hh:mm tt form
    ''' that Load and Timer1_Tick use.
    ''' </summary>
    Private Sub lblTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTime.TextChanged
        Try
            lblTime.Text = DateTime.Now.ToString("hh:mm tt")
        Catch ex As Exception
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Handles btnLCR (shortcut 5) and tries three routes in order: run the installed tool from
    ''' either Program Files folder; after a prompt, run the bundled setup from the LCR folder under
    ''' the startup path; otherwise, after a prompt, download through the Download dialog, run the
    ''' downloaded MSI and then offer the bundled setup. The normal exits call Buttonenable(True)
    ''' after Buttonenable(False) has been used around the external processes.
    ''' </summary>
    Private Sub btnReprintRebuildMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLCR.Click
        Try
            Try
                ' The two installed-tool branches wait with WaitForExit(100) and DoEvents rather
                ' than with eventHandled, so the form keeps repainting while the tool runs;
                ' myProcess_Exited still fires, but nothing on this path reads the flag.
                If File.Exists("C:\Program Files\Liquid Controls\EZCommand Lite\EZCommand.exe") Then
                    Dim regProcess As Process
                    regProcess = New Process
                    regProcess.EnableRaisingEvents = True
                    AddHandler regProcess.Exited, AddressOf myProcess_Exited

                    regProcess.StartInfo.FileName = "C:\Program Files\Liquid Controls\EZCommand Lite\EZCommand.exe"

                    ' The buttons are disabled before the wait because the DoEvents loop below
                    ' processes clicks and key presses; left enabled, a second click or shortcut
                    ' could re-enter a handler while the tool is still running.
                    Buttonenable(False)
                    regProcess.Start()

                    ' WaitForExit(100) returns False every 100 ms while the process lives, and
                    ' each False pumps messages once; True ends the loop when the process exits.
                    While Not regProcess.WaitForExit(100)
                        Application.DoEvents()
                    End While
                    Buttonenable(True)
                ElseIf File.Exists("C:\Program Files (x86)\Liquid Controls\EZCommand Lite\EZCommand.exe") Then
                    Dim regProcess As Process
                    regProcess = New Process
                    regProcess.EnableRaisingEvents = True
                    AddHandler regProcess.Exited, AddressOf myProcess_Exited

                    regProcess.StartInfo.FileName = "C:\Program Files (x86)\Liquid Controls\EZCommand Lite\EZCommand.exe"

                    Buttonenable(False)
                    regProcess.Start()

                    While Not regProcess.WaitForExit(100)
                        Application.DoEvents()
                    End While
                    Buttonenable(True)
                ElseIf File.Exists(Application.StartupPath & "\LCR\setup.exe") Then

                    ' Reached only when neither installed executable exists but a bundled setup is
                    ' present; answering No re-enables the buttons and leaves.
                    If (MessageBox.Show("You don't have EZCommand Installed in your machine. Do You want to install it now?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes) Then
                        Buttonenable(False)

                        Thread.Sleep(2000)
                        ' Cleared before the setup starts so the wait loop below ends only on this
                        ' process's Exited event.
                        eventHandled = False

                        Dim regProcess As Process
                        regProcess = New Process
                        regProcess.EnableRaisingEvents = True
                        AddHandler regProcess.Exited, AddressOf myProcess_Exited

                        regProcess.StartInfo.FileName = Application.StartupPath & "\LCR\setup.exe"

                        Buttonenable(False)
                        regProcess.Start()

                        ' Spins on the UI thread with no message pumping until eventHandled turns
                        ' True; with no SynchronizingObject on the process, Exited is raised on a
                        ' thread-pool thread, which is what lets this loop end, and the form does
                        ' not repaint in the meantime.
                        While eventHandled = False

                        End While
                        ' After the setup exits, pauses and clears eventHandled again so the next
                        ' wait, on the runtime installer, starts from False.
                        Thread.Sleep(2000)
                        eventHandled = False
                        Buttonenable(False)
                        Thread.Sleep(2000)
                        eventHandled = False

                        ' Looks for the runtime installer in the tool's folder under either
                        ' Program Files; if neither file exists no wait happens and the flow moves
                        ' straight on to the launch prompt.
                        If File.Exists("C:\Program Files\Liquid Controls\EZCommand Lite\vcredist_x86.exe") Then
                            Dim prereq As Process
                            prereq = New Process
                            prereq.EnableRaisingEvents = True
                            AddHandler prereq.Exited, AddressOf myProcess_Exited

                            prereq.StartInfo.FileName = "C:\Program Files\Liquid Controls\EZCommand Lite\vcredist_x86.exe"

                            Buttonenable(False)
                            prereq.Start()

                            While eventHandled = False

                            End While

                        ElseIf File.Exists("C:\Program Files (x86)\Liquid Controls\EZCommand Lite\vcredist_x86.exe") Then
                            Dim prereq As Process
                            prereq = New Process
                            prereq.EnableRaisingEvents = True
                            AddHandler prereq.Exited, AddressOf myProcess_Exited

                            prereq.StartInfo.FileName = "C:\Program Files (x86)\Liquid Controls\EZCommand Lite\vcredist_x86.exe"

                            Buttonenable(False)
                            prereq.Start()

                            While eventHandled = False

                            End While

                        End If
                        ' Buttons are re-enabled before the fixed 10-second sleep, but the sleep
                        ' blocks the UI thread, so clicks made during it are queued and handled by
                        ' the DoEvents that follows.
                        Buttonenable(True)
                        Thread.Sleep(10000)
                        Application.DoEvents()

                        ' On Yes, the newly installed executable is looked up in the same two
                        ' folders as at the top; if neither exists, nothing is launched and the
                        ' handler finishes without another prompt.
                        If (MessageBox.Show("Installation completed. Do You want to launch EZCommand now?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes) Then
                            If File.Exists("C:\Program Files\Liquid Controls\EZCommand Lite\EZCommand.exe") Then
                                Dim launchProcess As Process
                                launchProcess = New Process
                                launchProcess.EnableRaisingEvents = True
                                AddHandler launchProcess.Exited, AddressOf myProcess_Exited

                                launchProcess.StartInfo.FileName = "C:\Program Files\Liquid Controls\EZCommand Lite\EZCommand.exe"

                                Buttonenable(False)
                                launchProcess.Start()

                                ' Unlike the first branches, this launch blocks without pumping
                                ' messages until the tool exits, then clears the flag for the next
                                ' wait.
                                While eventHandled = False

                                End While
                                eventHandled = False
                                Buttonenable(True)
                            ElseIf File.Exists("C:\Program Files (x86)\Liquid Controls\EZCommand Lite\EZCommand.exe") Then
                                Dim launchProcess As Process
                                launchProcess = New Process
                                launchProcess.EnableRaisingEvents = True
                                AddHandler launchProcess.Exited, AddressOf myProcess_Exited

                                launchProcess.StartInfo.FileName = "C:\Program Files (x86)\Liquid Controls\EZCommand Lite\EZCommand.exe"

                                Buttonenable(False)
                                launchProcess.Start()

                                While eventHandled = False

                                End While
                                eventHandled = False
                                Buttonenable(True)
                            End If
                        Else
                            Buttonenable(True)
                            Exit Sub
                        End If
                    Else
                        Buttonenable(True)
                        Exit Sub
                    End If

                Else
                    ' Final route when neither the installed tool nor the bundled setup exists;
                    ' the Download dialog fetches the package and leaves
                    ' objConfiguration.downloadNotcompleted set when the download did not finish.
                    If (MessageBox.Show("You don't have EZCommand in your machine. Do You want to download it now?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes) Then
                        Application.DoEvents()

                        Using objDownload As New Download
                            objDownload.ShowDialog()
                        End Using
                        Buttonenable(False)
                        Application.DoEvents()

                        ' The flag is cleared before leaving so that the next attempt does not see
                        ' an old failure.
                        If objConfiguration.downloadNotcompleted = True Then
                            objConfiguration.downloadNotcompleted = False
                            Buttonenable(True)
                            Exit Sub
                        End If


                        Thread.Sleep(2000)
                        Application.DoEvents()

                        ' Any existing LCR folder is deleted recursively before the MSI runs, so
                        ' the later check for LCR\setup.exe passes only if that file has been
                        ' created again after this point.
                        If Directory.Exists(Application.StartupPath & "\LCR\") Then
                            Directory.Delete(Application.StartupPath & "\LCR\", True)
                        End If

                        ' Blocks until myProcess_Exited reports that the MSI process has exited,
                        ' then clears the flag.
                        If File.Exists(Application.StartupPath & "\EZCommand.msi") Then

                            Dim regProcess As Process
                            regProcess = New Process
                            regProcess.EnableRaisingEvents = True
                            AddHandler regProcess.Exited, AddressOf myProcess_Exited

                            regProcess.StartInfo.FileName = Application.StartupPath & "\EZCommand.msi"

                            regProcess.Start()

                            While eventHandled = False

                            End While
                            eventHandled = False
                        End If

                        Thread.Sleep(2000)

                        ' The downloaded MSI is removed after the install attempt, and a 15-second
                        ' sleep follows before the next prompt.
                        If File.Exists(Application.StartupPath & "\EZCommand.msi") Then

                            File.Delete(Application.StartupPath & "\EZCommand.msi")

                        End If
                        Thread.Sleep(15000)
                        Application.DoEvents()

                        ' Repeats the bundled-setup sequence from the second route, now expecting
                        ' LCR\setup.exe to exist after the MSI step; if it is missing or the user
                        ' answers No, the buttons are re-enabled and the handler leaves.
                        If (MessageBox.Show("Download completed. You don't have EZCommand Installed in your machine. Do You want to install it now?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes) Then
                            If File.Exists(Application.StartupPath & "\LCR\setup.exe") Then
                                Buttonenable(False)

                                Thread.Sleep(2000)
                                eventHandled = False

                                Dim regProcess As Process
                                regProcess = New Process
                                regProcess.EnableRaisingEvents = True
                                AddHandler regProcess.Exited, AddressOf myProcess_Exited

                                regProcess.StartInfo.FileName = Application.StartupPath & "\LCR\setup.exe"

                                Buttonenable(False)
                                regProcess.Start()

                                While eventHandled = False

                                End While
                                Thread.Sleep(2000)
                                eventHandled = False
                                Buttonenable(False)
                                Thread.Sleep(2000)
                                eventHandled = False

                                If File.Exists("C:\Program Files\Liquid Controls\EZCommand Lite\vcredist_x86.exe") Then
                                    Dim prereq As Process
                                    prereq = New Process
                                    prereq.EnableRaisingEvents = True
                                    AddHandler prereq.Exited, AddressOf myProcess_Exited

                                    prereq.StartInfo.FileName = "C:\Program Files\Liquid Controls\EZCommand Lite\vcredist_x86.exe"

                                    Buttonenable(False)
                                    prereq.Start()

                                    While eventHandled = False

                                    End While

                                ElseIf File.Exists("C:\Program Files (x86)\Liquid Controls\EZCommand Lite\vcredist_x86.exe") Then
                                    Dim prereq As Process
                                    prereq = New Process
                                    prereq.EnableRaisingEvents = True
                                    AddHandler prereq.Exited, AddressOf myProcess_Exited

                                    prereq.StartInfo.FileName = "C:\Program Files (x86)\Liquid Controls\EZCommand Lite\vcredist_x86.exe"

                                    Buttonenable(False)
                                    prereq.Start()

                                    While eventHandled = False

                                    End While

                                End If
                                Buttonenable(True)
                                Thread.Sleep(10000)
                                Application.DoEvents()

                                If (MessageBox.Show("Installation completed. Do You want to launch EZCommand now?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes) Then
                                    If File.Exists("C:\Program Files\Liquid Controls\EZCommand Lite\EZCommand.exe") Then
                                        Dim launchProcess As Process
                                        launchProcess = New Process
                                        launchProcess.EnableRaisingEvents = True
                                        AddHandler launchProcess.Exited, AddressOf myProcess_Exited

                                        launchProcess.StartInfo.FileName = "C:\Program Files\Liquid Controls\EZCommand Lite\EZCommand.exe"

                                        ' These launches are not preceded by Buttonenable(False);
                                        ' the buttons are still enabled from the call before the
                                        ' 10-second sleep, but the blocking loop keeps the form
                                        ' from handling clicks until the tool exits.
                                        launchProcess.Start()

                                        While eventHandled = False

                                        End While
                                        Buttonenable(True)
                                    ElseIf File.Exists("C:\Program Files (x86)\Liquid Controls\EZCommand Lite\EZCommand.exe") Then
                                        Dim launchProcess As Process
                                        launchProcess = New Process
                                        launchProcess.EnableRaisingEvents = True
                                        AddHandler launchProcess.Exited, AddressOf myProcess_Exited

                                        launchProcess.StartInfo.FileName = "C:\Program Files (x86)\Liquid Controls\EZCommand Lite\EZCommand.exe"

                                        launchProcess.Start()

                                        While eventHandled = False

                                        End While
                                        Buttonenable(True)

                                    End If
                                Else
                                    Buttonenable(True)
                                    Exit Sub
                                End If
                            Else
                                Buttonenable(True)
                                Exit Sub
                            End If


                        Else

                            Buttonenable(True)
                            Exit Sub
                        End If
                    End If


                End If

                Exit Sub


            Catch ex As Exception
                MessageBox.Show(ex.Message)
                WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Shortcut 7 (btnRestore) despite its name: starts RestoreETDB.exe from the startup folder and
    ''' then calls Application.Exit, so this application shuts down while the restore program runs;
    ''' if the start throws, the exit is skipped and the menu stays open.
    ''' </summary>
    Private Sub btnEditSubstituteProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        Try
            Dim prStart As Process
            prStart = New Process
            prStart.StartInfo.FileName = Application.StartupPath & "\RestoreETDB.exe"
            prStart.Start()
            Application.Exit()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Carries no Handles clause; it shows EditSubstituteProduct modally without a taskbar button
    ''' and disposes it in Finally.
    ''' </summary>
    Private Sub btnEditFavoriteItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim frmEditSubstituteProduct As New EditSubstituteProduct
        Try
            frmEditSubstituteProduct.ShowInTaskbar = False
            frmEditSubstituteProduct.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            frmEditSubstituteProduct.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Handles btnClearEt (shortcut 8) despite its name: shows ClearET modally without a taskbar
    ''' button and disposes it in Finally.
    ''' </summary>
    Private Sub btnEditFavoriteItems_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearEt.Click

        Dim frmEditFavoriteItems As New ClearET
        Try

            frmEditFavoriteItems.ShowInTaskbar = False
            frmEditFavoriteItems.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            frmEditFavoriteItems.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Handles btnMidcomMatrix (shortcut 6): runs the program from one of two Program Files paths
    ''' or, after a prompt, the bundled installer under the startup folder, then blocks until
    ''' myProcess_Exited sets eventHandled. Unlike the btnLCR handler it never calls Buttonenable.
    ''' </summary>
    Private Sub btnBackupDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMidcomMatrix.Click
        Try

            Try
                If File.Exists("C:\Program Files\Midcom\Matrix\matrix.exe ") Then
                    Dim matrixProcess As Process
                    matrixProcess = New Process
                    matrixProcess.EnableRaisingEvents = True
                    AddHandler matrixProcess.Exited, AddressOf myProcess_Exited

                    matrixProcess.StartInfo.FileName = "C:\Program Files\Midcom\Matrix\matrix.exe "

                    matrixProcess.Start()

                    ' Blocks the UI thread with no message pumping until the Exited handler,
                    ' running on another thread, sets the flag.
                    While eventHandled = False

                    End While
                ElseIf File.Exists("C:\Program Files (x86)\Midcom\Matrix\matrix.exe") Then
                    Dim matrixProcess As Process
                    matrixProcess = New Process
                    matrixProcess.EnableRaisingEvents = True
                    AddHandler matrixProcess.Exited, AddressOf myProcess_Exited

                    matrixProcess.StartInfo.FileName = "C:\Program Files (x86)\Midcom\Matrix\matrix.exe"
                    matrixProcess.Start()

                    While eventHandled = False

                    End While
                Else

                    ' Reached only when neither installed copy exists; answering No leaves without
                    ' starting anything.
                    If (MessageBox.Show("You don't have MidCom:Matrix Installed in your machine. Do You want to install it now?", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes) Then
                        Dim matrixProcess As Process
                        matrixProcess = New Process
                        matrixProcess.EnableRaisingEvents = True
                        AddHandler matrixProcess.Exited, AddressOf myProcess_Exited

                        matrixProcess.StartInfo.FileName = Application.StartupPath & "\MidcomMatrix\matrix.setup.2.0.0.512.exe"

                        matrixProcess.Start()

                        While eventHandled = False

                        End While
                    Else

                        Exit Sub
                    End If

                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
                WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Shows About modally without a taskbar button and disposes it in Finally.
    ''' </summary>
    Private Sub btnAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        Dim frmAbout As New About
        Try
            frmAbout.ShowInTaskbar = False
            frmAbout.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            frmAbout.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' F1: opens the compiled HTML help file from HelpFiles under the startup folder at this menu's
    ''' topic; a failure is only logged, not shown.
    ''' </summary>
    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "Secured_Setup__Utilities.htm")

        Catch ex As Exception
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' F2: asks for a password through EnterPassword, then shows TestData only when the entered
    ''' text matches the master or the daily password held on objConfiguration.
    ''' </summary>
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExport.ItemClick
        Dim frmTestData As New TestData
        Dim frmpassword As New EnterPassword

        frmpassword.ShowDialog()
        Try


            ' Both sides are trimmed and upper-cased before comparing, so an entry of "  x9 "
            ' matches a stored "X9"; the entered value is read from
            ' objConfiguration.EnteredPassword, not from the dialog.
            If Trim(UCase(objConfiguration.EnteredPassword)) = Trim(UCase(objConfiguration.MasterPassword)) Or Trim(UCase(objConfiguration.EnteredPassword)) = Trim(UCase(objConfiguration.DailyPassword)) Then

                frmTestData.ShowDialog()
            Else
                ' When EnterPassword reports a cancel, nothing is shown, so cancelling is silent
                ' while a wrong entry gets the access-denied box.
                If Not CBool(frmpassword.CanclePassword) Then
                    MessageBox.Show("The password entered is incorrect. Access denied.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not frmTestData Is Nothing Then frmTestData.Dispose()
            If Not frmpassword Is Nothing Then frmpassword.Dispose()
        End Try
    End Sub
    Private Sub lblHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHeader.Click

    End Sub
#End Region
#Region "MyProcess_Exited"
    ''' <summary>
    ''' Shared by every process this form launches; it only raises eventHandled, and the waiting
    ''' handler is responsible for lowering it again before the next launch.
    ''' </summary>
    Private Sub myProcess_Exited(ByVal sender As Object, ByVal e As EventArgs)
        eventHandled = True
    End Sub
#End Region


    ''' <summary>
    ''' Refreshes the clock label at Timer1's interval once MenuSetup_Load has enabled the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = DateTime.Now.ToString("hh:mm tt")
    End Sub
    ''' <summary>
    ''' Streams the response of a WebRequest for remoteFilename into a newly created or truncated
    ''' local file and returns the number of bytes copied. On failure the error is logged and the
    ''' count reached so far is returned, so a zero or short count is the only sign to the caller;
    ''' the response, reader and writer are closed in Finally either way.
    ''' </summary>
    Public Function DownloadFileHttp(ByVal remoteFilename As String, ByVal localFilename As String) As Integer

        Dim intBytesCount As Integer = 0
        Dim objStreamWriter As Stream = Nothing
        Dim objStreamReader As Stream = Nothing
        Dim objHttpWebResponse As WebResponse = Nothing
        objStreamWriter = Nothing
        objStreamReader = Nothing

        objHttpWebResponse = Nothing
        Try

            Dim objWebRequest As WebRequest = WebRequest.Create(remoteFilename)
            If (Not objWebRequest Is Nothing) Then
                objHttpWebResponse = objWebRequest.GetResponse()
                If (Not objHttpWebResponse Is Nothing) Then
                    objStreamReader = objHttpWebResponse.GetResponseStream()
                    objStreamWriter = File.Create(localFilename)

                    ' Each Read may fill only part of the 1024-byte buffer; the loop ends after
                    ' the Read that returns 0, whose zero-length Write adds nothing to the file.
                    Dim arrBuffer As Byte() = New Byte(1023) {}
                    Dim intSize As Integer
                    Dim strMessage As String
                    Do
                        'reading from source, to the arrbuffer with length of arrbuffer.length
                        intSize = objStreamReader.Read(arrBuffer, 0, arrBuffer.Length)
                        'writing to target, from arrbuffer starting at its beginning, for intSize bytes
                        objStreamWriter.Write(arrBuffer, 0, intSize)
                        intBytesCount += intSize
                        ' The progress text divides the running byte count by a fixed constant,
                        ' multiplies by 100 and goes only to the console; it drives no control.
                        strMessage = intBytesCount / 41787392 * 100 & "Completed"
                        Console.WriteLine(strMessage)
                        ' Lets pending window messages run between chunks, so the form repaints
                        ' while the copy loop runs on the calling thread.
                        Application.DoEvents()

                    Loop While (intSize > 0)
                End If
            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message)
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If (Not objHttpWebResponse Is Nothing) Then
                objHttpWebResponse.Close()
            End If
            If (Not objStreamReader Is Nothing) Then
                objStreamReader.Close()
            End If
            If (Not objStreamWriter Is Nothing) Then
                objStreamWriter.Close()
            End If
        End Try
        Return intBytesCount
    End Function
    ''' <summary>
    ''' Sets the Enabled state of the menu's buttons and bar items in one step; btnScreenConnect is
    ''' not among them, so it stays usable while the others are off.
    ''' </summary>
    Public Sub Buttonenable(ByVal blnval As Boolean)
        Try
            btnReturn.Enabled = blnval
            btnImportExport.Enabled = blnval
            btnAbout.Enabled = blnval
            btnHelp.Enabled = blnval
            btnChangeTicketControls.Enabled = blnval
            btnChangePSRConfiguration.Enabled = blnval

            btnExportImport.Enabled = blnval
            btnControlPanal.Enabled = blnval
            btnLCR.Enabled = blnval
            btnMidcomMatrix.Enabled = blnval
            btnRestore.Enabled = blnval
            btnClearEt.Enabled = blnval
        Catch ex As Exception
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub


    ''' <summary>
    ''' F3: opens a support web page with the shell's default handler; a failure shows a fixed
    ''' message and is logged.
    ''' </summary>
    Private Sub btnScreenConnect_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnScreenConnect.ItemClick
        Try
            System.Diagnostics.Process.Start("http://www.vendor.example/support/")
        Catch ex As Exception
            MessageBox.Show("Failed to connect Screenconnect Software")
            WriteLog("Menu SecuredSetup: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Opens the day's log file under ETLogs in the startup folder, creating the folder when
    ''' absent, and points the Shared fileStream and streamWriter at it.
    ''' </summary>
    Public Sub OpenFile()
        Dim path As String
        Try
            If Not System.IO.Directory.Exists(Application.StartupPath + "\ETLogs") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath + "\ETLogs")
            End If

            ' Each "/" in the culture's short date becomes "_" so the date can be part of a file
            ' name; other separators such as "." or "-" pass through unchanged.
            path = Application.StartupPath + "\ETLogs\ETLogs-" + Replace(Now.ToShortDateString().Trim(), "/", "_") + ".log"

            ' Append keeps earlier entries from the same day, while Create starts a new file;
            ' either way the writer starts at the end of the file.
            If File.Exists(path) Then

                fileStream = New FileStream(path, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(path, FileMode.Create, FileAccess.Write)
            End If

            streamWriter = New StreamWriter(fileStream)

        Catch ex As Exception
            ' On failure streamWriter is not replaced, so WriteLog goes on with whatever writer
            ' the field held before.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Each entry opens, writes and closes the file, so no handle stays open between entries; an
    ''' entry is the current date and time, two spaces, the message and a dashed separator line.
    ''' Errors inside logging show an information box instead of being raised to the handler that
    ''' called it.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try

            OpenFile()
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' StreamWriter.Close flushes buffered text and closes fileStream along with it, which is why
    ''' the writer is closed first; the following fileStream.Close has nothing left to do.
    ''' </summary>
    Public Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a StackTrace with file information from the exception and reads the line of its last
    ''' frame, the outermost one in the exception's trace. Without debug symbols GetFileLineNumber
    ''' gives 0, so the result is "0".
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try

            Dim trace = New StackTrace(ex1, True)
            ' With no frames, FrameCount - 1 is -1 and GetFrame returns Nothing; the call on
            ' Nothing then throws, and the catch returns the fallback text.
            Dim frame = trace.GetFrame(trace.FrameCount - 1)
            Dim line = frame.GetFileLineNumber()
            Return Convert.ToString(line)
        Catch ex As Exception
            Return "Line Number not found."
        End Try


    End Function
End Class
