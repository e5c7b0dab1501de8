Imports Energy_Trac
Namespace Global.Energy_Trac
Partial Public Class TransmitToOffice
    Inherits _Base

    ''' <summary>
    ''' Runs one transfer through a storage device or a mapped drive, and strProcessType picks the
    ''' path. "Send" and "ReSend" copy outgoing files to the device. "Receive" copies from it, then
    ''' either starts the data load or installs a program update. Everything runs on the UI thread,
    ''' so the DoEvents calls between steps let the status label repaint.
    ''' </summary>
    Private Sub btnRamFlashCard_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRamFlashCard.ItemClick
        Try
            ' All five buttons are disabled first, so no second transfer or close can start while
            ' a dialog or copy is under way. The early exits below either re-enable them directly
            ' or call EnableTransferButtons.
            btnRamFlashCard.Enabled = False
            btnNetwork.Enabled = False
            btnHelp.Enabled = False
            btnClose.Enabled = False
            btnNoSend.Enabled = False
            ' blnRamFlashCheck stays True for the whole run and is cleared only after the Select
            ' Case finishes, so an Exit Sub or an exception leaves it set.
            blnRamFlashCheck = True
            Application.DoEvents()
            lblTransmitMessage.Text = Trim("Ready to begin file transfer...... Please wait.") & vbCrLf
            WriteLog(DateTime.Now() & ": Ready to begin file transfer...... Please wait.")
            WriteLog(DateTime.Now() & ":  Transfer Method : Flash Drive.")
            CopySleep(5)
            Application.DoEvents()
            ' This configuration value only raises a warning. Answering Yes carries on with the
            ' device copy, and the branches below read blnUseDriveMapping, not this setting, to
            ' pick the drive.
            If Trim(objConfiguration.UseDriveMapping) = "Y" Then
                If MessageBox.Show("You have the system configured to use drive mapping and you have selected a file transfer to/from a storage device such as a flash card." & vbCrLf & "Do you want to continue to attempt a copy to/from the storage device?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                    lblTransmitMessage.Text = "You may press Ram\Flasl Card button for drive mapping or Close button to exit....."
                    btnRamFlashCard.Enabled = True
                    btnNetwork.Enabled = True
                    btnNoSend.Enabled = True
                    btnHelp.Enabled = True
                    btnClose.Enabled = True
                    Exit Sub
                Else
                    Application.DoEvents()
                End If
            End If
            Application.DoEvents()
            ' A value other than "Send", "Receive" or "ReSend" matches no Case, so nothing is
            ' copied and the buttons disabled above stay disabled.
            Select Case strProcessType
                Case "Send"
                    btnNetwork.Enabled = False
                    btnRamFlashCard.Enabled = False
                    btnNoSend.Enabled = False
                    btnClose.Enabled = False
                    btnHelp.Enabled = False
                    If MessageBox.Show("You have selected the 'Ram/Flash Card' option. This will ONLY transmit the data to a storage device, such as a flash card." & vbCrLf & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                        lblTransmitMessage.Text = ""
                        btnRamFlashCard.Enabled = True
                        btnNetwork.Enabled = True
                        btnNoSend.Enabled = True
                        btnHelp.Enabled = True
                        btnClose.Enabled = True
                        Exit Sub
                    Else
                        Application.DoEvents()
                    End If
                    ' PrepareSendFiles runs before any drive is looked for, so the outgoing files
                    ' are prepared even when no device is found afterwards.
                    PrepareSendFiles("Send")
                    ' strCopyDrive is blanked so the test below passes only if CheckDrives or the
                    ' mapped drive letter supplies a value, and a drive from an earlier run is
                    ' never reused.
                    strCopyDrive = ""

                    If Not blnUseDriveMapping Then
                        'Find the correct Flash/Ram Drive on the PC
                        lblTransmitMessage.Text = Trim("Checking for valid drives...... Please wait.") & vbCrLf
                        WriteLog(DateTime.Now() & ":  Checking for valid drives...... Please wait.")
                        CopySleep(5)
                        Application.DoEvents()
                        CheckDrives(strCopyDrive, strProcessType)
                    Else
                        strCopyDrive = Trim(objConfiguration.DmDriveLetter)
                    End If
                    ' A blank or Nothing drive skips the copy and shows a warning.
                    ' DeleteSourceFiles is not reached, so the outgoing files remain for a
                    ' re-transmit.
                    If Not (strCopyDrive Is Nothing) And Trim(strCopyDrive) <> "" Then
                        ' The outgoing files are deleted and the form closed only when CopyFiles
                        ' reports success. On failure, control drops to the button re-enable below
                        ' and the files remain.
                        If CopyFiles(strCopyDrive, strProcessType) Then
                            DeleteSourceFiles("Send")
                            btnClose.PerformClick()
                        End If
                    Else
                        MessageBox.Show("No destination device was found or selected. The send process did not complete. Please check that the device is connected and run the re-transmit option.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                    btnNetwork.Enabled = True
                    btnRamFlashCard.Enabled = True
                    btnNoSend.Enabled = True
                    btnClose.Enabled = True
                    btnHelp.Enabled = True
                Case "Receive"
                    ' Declining returns to the method choice with every button re-enabled and the
                    ' choice logged.
                    If MessageBox.Show("You have selected the 'Ram/Flash Card' option. This will ONLY transmit the data From a storage device, such as a flash card." & vbCrLf & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                        lblTransmitMessage.Text = Trim("Select Transmission Method......")
                        WriteLog(DateTime.Now() & ":  Select Transmission Method......")
                        btnRamFlashCard.Enabled = True
                        btnNetwork.Enabled = True
                        btnNoSend.Enabled = True
                        btnHelp.Enabled = True
                        btnClose.Enabled = True
                        Exit Sub
                    Else
                        btnNetwork.Enabled = False
                        btnRamFlashCard.Enabled = False
                        btnNoSend.Enabled = False
                        btnClose.Enabled = False
                        btnHelp.Enabled = False
                        Application.DoEvents()
                    End If
                    strCopyDrive = ""
                    ' Without drive mapping, CheckDrives gets the process type and fills
                    ' strCopyDrive. With mapping, the configured DmDriveLetter is used as it is,
                    ' with no check that the device holds any files.
                    If Not blnUseDriveMapping Then
                        lblTransmitMessage.Text = ""
                        Application.DoEvents()
                        ' Refresh forces the cleared label to repaint at once instead of waiting
                        ' for the next pass of the message loop.
                        lblTransmitMessage.Refresh()
                        lblTransmitMessage.Text = Trim("Checking for valid drives......Please wait.") & vbCrLf
                        WriteLog(DateTime.Now() & ": Checking for valid drives......Please wait.")
                        Application.DoEvents()
                        CheckDrives(strCopyDrive, strProcessType)
                        CopySleep(5)
                        Application.DoEvents()
                    Else
                        lblTransmitMessage.Text = ""
                        strCopyDrive = Trim(objConfiguration.DmDriveLetter)
                    End If
                    If Not (strCopyDrive Is Nothing) And Trim(strCopyDrive) <> "" Then
                        Application.DoEvents()
                        lblTransmitMessage.Text += Trim("Ready to copy files...... Please wait.") & vbCrLf
                        WriteLog(DateTime.Now() & ":  Ready to copy files...... Please wait.")
                        CopySleep(5)
                        Application.DoEvents()

                        ' After a successful copy, a set blnUseLocalFile skips extraction and the
                        ' data load entirely, so control goes straight to the update check below.
                        If CopyFiles(strCopyDrive, strProcessType) Then
                            If Not blnUseLocalFile Then
                                Application.DoEvents()
                                ' ExtractZipFile unpacks the dbf, txt, xml and dat entries of
                                ' psrupdat.zip into the receive directory. It returns False when
                                ' blncopyzip is False, when the archive is absent there, or when
                                ' extraction throws.
                                If ExtractZipFile("psrupdat.zip") Then
                                    Application.DoEvents()
                                    lblTransmitMessage.Text += Trim("Processing receive files...... Please wait.") & vbCrLf
                                    WriteLog(DateTime.Now() & ":  Processing receive files...... Please wait.")
                                    CopySleep(5)
                                    Application.DoEvents()
                                    Application.DoEvents()
                                    ' The close box and every button stay off while
                                    ' GetReceiveFiles starts the background load, so the form
                                    ' cannot be closed mid-load. In this method only the Catch
                                    ' block turns the close box back on.
                                    btnRamFlashCard.Enabled = False
                                    btnNetwork.Enabled = False
                                    btnNoSend.Enabled = False
                                    btnHelp.Enabled = False
                                    Me.ControlBox = False
                                    btnClose.Enabled = False
                                    GetReceiveFiles()
                                    ' Setting this flag makes the update-and-completion block
                                    ' below be skipped. The flag is reset after that block, so the
                                    ' next run starts clear.
                                    blnRunBackGroungWorked = True
                                ElseIf blncopyzip And Not blnUpdateApp Then
                                    lblTransmitMessage.Text += Trim("The update files could not be extracted...... Aborting. Click close button to exit.") & vbCrLf
                                    WriteLog(DateTime.Now() & ": The update files could not be extracted...... Aborting. Click close button to exit.")
                                    EnableTransferButtons()
                                    Exit Sub
                                End If
                            End If
                        ElseIf System.IO.File.Exists(System.IO.Path.Combine(Trim(strCopyDrive), "psrupdat.zip")) Then
                            lblTransmitMessage.Text += Trim("The files could not be copied from the device...... Aborting. Click close button to exit.") & vbCrLf
                            WriteLog(DateTime.Now() & ": The files could not be copied from the device...... Aborting. Click close button to exit.")
                            EnableTransferButtons()
                            Exit Sub
                        End If
                    Else
                        MessageBox.Show("Could not find a valid drive or could not find update files on the drive. The update will not continue.  Please check with your central office to confirm update files were copied to the device.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        btnNetwork.Enabled = True
                        btnRamFlashCard.Enabled = True
                        btnNoSend.Enabled = True
                        btnClose.Enabled = True
                        btnHelp.Enabled = True
                        Application.DoEvents()
                        ' The label text is replaced, not appended, so earlier status lines are
                        ' dropped from view.
                        lblTransmitMessage.Text = Trim("No valid drive found...... Aborting. Click close button to exit.")
                        WriteLog(DateTime.Now() & ": No valid drive found...... Aborting. Click close button to exit.")
                        CopySleep(5)
                        Application.DoEvents()
                        Exit Sub
                    End If
                    Application.DoEvents()

                    '<---Here the program either installs the update for the device (ETUpdate) or,
                    '    when no application update was received, informs the operator that the
                    '    receive process is complete.
                    If Not blnRunBackGroungWorked Then
                        ' blnUpdateApp decides between installing the update and reporting that
                        ' the receive has finished.
                        If blnUpdateApp Then
                            Dim FI As New System.IO.FileInfo(Application.StartupPath & "\ETUpdate.msi")

                            ' Here the receive directory is joined to the name with no separator,
                            ' so this lookup finds the file only when LocalReceiveDirectory ends
                            ' with a backslash.
                            Dim FIBackun As New System.IO.FileInfo(objConfiguration.LocalReceiveDirectory & "ETUpdate.msi")
                            If FIBackun.Exists Then
                                'If backup file exist copy it to the sync directory
                                If FI.Exists Then
                                    ' An installer already in the startup folder is overwritten
                                    ' only when the received copy has a later write time. When
                                    ' none exists, the received copy is copied in unconditionally.
                                    If FI.LastWriteTime < FIBackun.LastWriteTime Then System.IO.File.Copy(objConfiguration.LocalReceiveDirectory + "\ETUpdate.msi", Application.StartupPath & "\ETUpdate.msi", True)
                                Else
                                    System.IO.File.Copy(objConfiguration.LocalReceiveDirectory & "ETUpdate.msi", Application.StartupPath & "\ETUpdate.msi", True)

                                End If

                            End If

                            Application.DoEvents()
                            ' A new FileInfo is made because the first one keeps the state it read
                            ' before the copy, so its Exists could still report False.
                            FI = New System.IO.FileInfo(Application.StartupPath & "\ETUpdate.msi")
                            If FI.Exists Then
                                Dim prc As New Process
                                ' The installer is started with the "/qb!" argument and the
                                ' application is asked to exit. Application.Exit returns to this
                                ' method, so the lines after it still run before Exit Sub.
                                Process.Start(Application.StartupPath & "\ETUpdate.msi", "/qb!")
                                Application.Exit()



                                btnNetwork.Enabled = True
                                btnRamFlashCard.Enabled = True
                                btnNoSend.Enabled = True
                                btnClose.Enabled = True
                                btnHelp.Enabled = True

                                Exit Sub
                            Else
                                ' Without an installer in the startup folder, the handler goes on
                                ' to the flag reset after this message and leaves the buttons
                                ' disabled.
                                MessageBox.Show("The program update process could not be found. Please contact LorveBex support.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

                            End If
                        Else
                            lblTransmitMessage.Text += "The receive from office process has completed....."
                            WriteLog(DateTime.Now() & ": The receive from office process has completed.....")
                            ' Only an OK button is offered, so this test passes when the user
                            ' clicks it, and the form is then closed through the Close button's
                            ' click handler.
                            If MessageBox.Show("The receive from office operation has completed. Click Ok to return to the menu.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                                btnClose.PerformClick()
                            End If

                        End If
                    End If
                    ' Cleared so the next Receive run is not treated as having started a
                    ' background load.
                    blnRunBackGroungWorked = False
                Case "ReSend"
                    If MessageBox.Show("You have selected the 'Ram/Flash Card' option. This will ONLY transmit the data to a storage device, such as a flash card." & vbCrLf & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                        lblTransmitMessage.Text = Trim("Select Transmission Method......")
                        btnRamFlashCard.Enabled = True
                        btnNetwork.Enabled = True
                        btnNoSend.Enabled = True
                        btnHelp.Enabled = True
                        btnClose.Enabled = True
                        Exit Sub
                    Else
                        btnNetwork.Enabled = False
                        btnRamFlashCard.Enabled = False
                        btnNoSend.Enabled = False
                        btnClose.Enabled = False
                        btnHelp.Enabled = False
                    End If
                    'Call GetReSendFiles instead of GetSendFiles
                    If GetReSendFiles() Then
                        Application.DoEvents()
                        strCopyDrive = ""

                        If Not blnUseDriveMapping Then
                            'Find the correct Flash/Ram Drive on the PC
                            Application.DoEvents()
                            lblTransmitMessage.Text = ""
                            lblTransmitMessage.Text += Trim("Checking for valid drives...... Please wait.") & vbCrLf
                            WriteLog(DateTime.Now() & ":  Checking for valid drives...... Please wait.")
                            CopySleep(5)
                            Application.DoEvents()
                            CheckDrives(strCopyDrive, strProcessType)
                        Else
                            strCopyDrive = Trim(objConfiguration.DmDriveLetter)
                        End If
                        If Not (strCopyDrive Is Nothing) And Trim(strCopyDrive) <> "" Then
                            If CopyFiles(strCopyDrive, strProcessType) Then
                                ' As in Send, a successful copy deletes the outgoing files named
                                ' with the driver ID as their extension, then closes the form.
                                DeleteSourceFiles("Send")
                                Application.DoEvents()
                                btnClose.PerformClick()
                            End If
                        Else
                            MessageBox.Show("No destination device was found or selected. The re-transmit process did not complete.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                    Else
                        ' With nothing to resend, only the message changes, because every button
                        ' is re-enabled just below either way.
                        btnNetwork.Enabled = True
                        lblTransmitMessage.Text = "There were no files or none selected to resend. Click on Close button to return."
                        WriteLog(DateTime.Now() & ": There were no files or none selected to resend. Click on Close button to return.")
                    End If
                    btnNetwork.Enabled = True
                    btnRamFlashCard.Enabled = True
                    btnNoSend.Enabled = True
                    btnClose.Enabled = True
                    btnHelp.Enabled = True
            End Select
            ' Reached after any Case that did not exit early, including a process type that
            ' matched no Case.
            blnRamFlashCheck = False

        Catch ex As Exception
            ' The log entry holds the message, the stack trace and a line number from
            ' FindLineNumber. The close box and the transfer buttons are then restored, so the
            ' user can retry or close.
            WriteLog("Transmit/Receive files: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.ControlBox = True
            EnableTransferButtons()
        End Try

    End Sub

End Class
End Namespace
