Imports RenroRia
Imports System.IO
Imports System.Windows.Forms.Application
Imports Microsoft.Win32
Imports ICSharpCode.SharpZipLib.Zip
Partial Public Class TransmitToOffice
    Inherits _Base
    ''' <summary>
    ''' Checked only once, near the start of CaseSend. When it is set, the send stops before any
    ''' files are prepared, and the flag is cleared so the next attempt runs normally.
    ''' </summary>
    Dim blnCancelSend As Boolean

    ''' <summary>
    ''' Holds whichever file was last assigned to it: the downloaded psrupdat.zip, or the last
    ''' program file compared in the update loops. CaseSend reads this file's write time before
    ''' downloading, so that earlier value becomes the baseline for the newer-data check.
    ''' </summary>
    Dim fiLocal As FileInfo
    ''' <summary>
    ''' CaseSend waits on this flag after checking receive counts and sets it back to False once it
    ''' is seen, so each receive waits for it to be raised again.
    ''' </summary>
    Dim blnBackgroundThread As Boolean

     ''' <summary>
     ''' Runs the whole modem transfer in one PyroTrans session: upload the driver files, download
     ''' the office data and program zips, close the session, then post the data if it is newer and
     ''' look for program updates. Each command reply is judged by its three-digit status. A status
     ''' outside 200 to 299 sends TERM, shows the failing reply and returns.
     ''' </summary>
     Private Sub CaseSend()
        Dim blnOpen As Boolean
        Dim lngReturn As Long
        Dim lngLength As Long
        Dim strApplication As String
        Dim strBuffer As String
        Dim strResult As String
        Dim strResults As String
        Try
            ' Pumping messages here lets the label repaint and lets a pending cancel click set
            ' blnCancelSend before the check below.
            Application.DoEvents()
            lblTransmitMessage.Text = "Sending driver files and receiving office files..... Please Wait"
            WriteLog(DateTime.Now & ": " & "Sending driver files and receiving office files..... Please Wait.")
            CopySleep(5)
            Application.DoEvents()
            If blnCancelSend Then
                blnCancelSend = False : Exit Sub
            End If
            ' Driver files are prepared before the session opens, so the Put below has something
            ' to upload.
            PrepareSendFiles("Send")
            ' strResult is filled with 128 spaces to match lngLength, so PyroBatch gets a buffer
            ' of the size it is told it may fill. Every later call reuses the same buffer and
            ' length.
            strApplication = "PyroBatch" : strBuffer = "START" : strResult = Space(128) : lngLength = 128 : lngReturn = 0 : blnOpen = False : strResults = ""
            Application.DoEvents()
            Try
                ' START opens the session and a return of 0 means no session was opened. An
                ' exception, for example the DLL failing to load, is logged and ends the send.
                lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
            Catch ex As Exception
                WriteLog("Transmit/Receive files: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                MessageBox.Show("An error occurred loading PyroBatch. " & ex.Message & "." & vbCrLf & "Processing cannot continue.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub
            End Try
            If lngReturn = 0 Then
                MessageBox.Show("An error occurred opening PyroTrans.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub 'Could not open connection
            Else : blnOpen = True
            End If
            ' blnOpen is always True at this point, because a 0 return has already exited.
            If blnOpen Then
                strBuffer = "Connect -P '" & objConfiguration.PyroTransConnection & "', '" & objConfiguration.DriverID & "', '" & objConfiguration.PyroTransPassword & "'"
                lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                ' Replies look like "[nnn] text", so Mid(..., 2, 3) takes the three digits after
                ' the bracket. For example, "[250] ok" gives 250 and the send continues, while
                ' "[530] denied" gives 530 and the session is ended. A reply without digits in
                ' that place makes CInt throw, which goes to the outer Catch.
                If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    ' The failing reply is copied to strResults before TERM, because the TERM call
                    ' overwrites strResult and the message must show the original error.
                    strResults = strResult : If blnOpen Then strBuffer = "TERM" : Application.DoEvents() : lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                    If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    End If : MessageBox.Show("An error occurred connecting. " & Trim(strResults) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub 'Could not open connection
                End If
                ' The local directory is set to the send folder so that the wildcard Put finds the
                ' driver files there.
                strBuffer = "LocalChDir('" & Trim(objConfiguration.LocalSendDirectory) & "')"
                lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    strResults = strResult : If blnOpen Then strBuffer = "TERM" : lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                    If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    End If : MessageBox.Show("An error occurred changing local directory. " & Trim(strResults) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Application.DoEvents() : Exit Sub 'Could not change local directory
                End If
                strBuffer = "RemoteChDir('" & Trim(objConfiguration.RemoteSendDirectory) & "')"
                lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    strResults = strResult : If blnOpen Then strBuffer = "TERM" : lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                    If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    End If : MessageBox.Show("An error occurred changing remote directory. " & Trim(strResults) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub 'Could not change remote directory
                End If
                ' The driver folder is built by plain concatenation, so RemoteSendDirectory must
                ' end with a separator. For example, "/in/" and driver "D17" give "/in/D17/".
                strBuffer = "RemoteChDir('" & Trim(objConfiguration.RemoteSendDirectory) & Trim(objConfiguration.DriverID) & "/')"
                lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    strResults = strResult : If blnOpen Then strBuffer = "TERM" : lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                    If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    End If : MessageBox.Show("An error occurred changing remote driver directory. " & Trim(strResults) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub 'Could not change remote directory
                End If
                ' Uploads every file whose extension is the driver ID, such as "*.D17". This is
                ' the same pattern CopyFiles uses for a drive transfer.
                strBuffer = "Put *." & Trim(objConfiguration.DriverID)
                lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    Application.DoEvents()
                    strResults = strResult : If blnOpen Then strBuffer = "TERM" : lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                    If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    End If : MessageBox.Show("An error occurred sending driver file. " & Trim(strResults) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub
                End If
                Dim OldTime As DateTime
                ' If the file fiLocal points at is missing, OldTime keeps its default minimum
                ' value, so any downloaded psrupdat.zip counts as newer at the comparison after
                ' TERM.
                If fiLocal.Exists Then OldTime = fiLocal.LastWriteTime
                ' Downloads land in the receive folder, which is the same folder the psrupdat.zip
                ' and prgupdat.zip checks below read from.
                strBuffer = "LocalChDir('" & Trim(objConfiguration.LocalReceiveDirectory) & "')"
                lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    strResults = strResult : If blnOpen Then strBuffer = "TERM" : lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                    If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    End If : MessageBox.Show("An error occurred changing local directory. " & Trim(strResults) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub 'Could not change local directory
                End If
                strBuffer = "GetSync -nm psrupdat.zip"
                lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    strResults = strResult : If blnOpen Then strBuffer = "TERM" : lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                    If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    End If : MessageBox.Show("An error occurred getting data file. " & Trim(strResults) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub 'Could not get file
                End If
                ' A failed program-zip get aborts the whole run. This includes posting a
                ' psrupdat.zip that was already fetched, since posting happens only after TERM.
                strBuffer = "Get prgupdat.zip"
                lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    strResults = strResult : If blnOpen Then strBuffer = "TERM" : lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                    If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    End If : MessageBox.Show("An error occurred getting program file. " & Trim(strResults) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub 'Could not get file
                End If
                ' A failed TERM is only reported; the received files are still processed.
                strBuffer = "TERM"
                lngReturn = PyroBatch(strApplication, strBuffer, strResult, lngLength)
                If CInt(Mid(strResult, 2, 3)) < 200 Or CInt(Mid(strResult, 2, 3)) > 299 Then
                    MessageBox.Show("An error occurred closing PyroTrans. " & Trim(strResult) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                ' fiLocal now points at the downloaded data zip. Posting happens only when its
                ' write time is later than OldTime.
                fiLocal = New FileInfo(Trim(objConfiguration.LocalReceiveDirectory) & "\psrupdat.zip")
                If OldTime < fiLocal.LastWriteTime Then
                    ' CopyFiles sets this same flag when it copies psrupdat.zip from a drive; here
                    ' it marks a fresh data zip in the receive folder.
                    blncopyzip = True
                    If ExtractZipFile("psrupdat.zip") Then
                        Application.DoEvents()
                        lblTransmitMessage.Text = Trim("Processing receive files...... Please wait.")
                        WriteLog(DateTime.Now & ":  " & "Processing receive files...... Please wait.")
                        CopySleep(5)
                        GetSendReceiveData("Receive")
                        GetReceiveFiles()
                        Application.DoEvents()
                        lblTransmitMessage.Text = Trim("Confirming primary tables...... Please wait.")
                        WriteLog(DateTime.Now & ":  " & "Confirming primary tables...... Please wait.")
                        CopySleep(5)
                        Application.DoEvents()
                        lblTransmitMessage.Text = Trim("Checking received count...... Please wait.")
                        WriteLog(DateTime.Now & ":  " & "Checking received count...... Please wait.")
                        CopySleep(5)
                        CheckReceiveCounts()
                        Application.DoEvents()
                        lblTransmitMessage.Text = Trim("Removing source files...... Please wait.")
                        WriteLog(DateTime.Now & ":  " & "Removing source files...... Please wait.")
                        CopySleep(5)
                        ' Busy-waits while pumping messages so the form stays responsive. Nothing
                        ' inside the loop sets blnBackgroundThread, so the loop ends only when
                        ' code run during those events raises it. Source files are deleted only
                        ' after that.
                        While True
                            If blnBackgroundThread Then
                                Exit While
                            End If
                            Application.DoEvents()
                        End While
                        ' Reset so that the next receive waits again.
                        blnBackgroundThread = False
                        DeleteSourceFiles("Receive")
                        ' Only an exact uppercase "Y" runs the consolidation step; any other value
                        ' skips it.
                        If objConfiguration.ConsolodationSwitch = "Y" Then
                            Application.DoEvents()
                            lblTransmitMessage.Text = Trim("Setting consolidation records...... Please wait.")
                            WriteLog(DateTime.Now & ":  " & "Setting consolidation records...... Please wait.")
                            CopySleep(5) : SetConsolodation()
                        End If
                    Else
                        ' When extraction fails, the buttons are re-enabled and the program update
                        ' check is skipped.
                        MessageBox.Show("Could not extract the data files from the zip file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        btnNetwork.Enabled = True
                        btnRamFlashCard.Enabled = True
                        btnClose.Enabled = True
                        btnHelp.Enabled = True
                        Exit Sub
                    End If
                End If
                Application.DoEvents()
                lblTransmitMessage.Text = Trim("Checking for application update...... Please wait.")
                WriteLog(DateTime.Now & ":  " & "Checking for application update...... Please wait.")
                CopySleep(5)

                ' prgupdat.zip is optional. It is extracted only if present, and a failed
                ' extraction is reported without stopping the run.
                If File.Exists(Trim(objConfiguration.LocalReceiveDirectory) & "\prgupdat.zip") Then
                    If Not ExtractZipFile("prgupdat.zip") Then : MessageBox.Show("Could not extract the program updates zip file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) : End If
                End If

                ' Each .dll in alnovik_prgupdat is compared with the file of the same name in the
                ' startup folder. blnUpdateApp becomes True when the local copy is missing or has
                ' an earlier write time. Nothing here sets it back to False, so an earlier True
                ' stands.
                If Directory.Exists(objConfiguration.alnovik_prgupdat) Then
                    diUpdate = New DirectoryInfo(objConfiguration.alnovik_prgupdat)
                    fiUpdate = diUpdate.GetFiles("*.dll")
                    If fiUpdate.Length > 0 Then
                        For intUpdateLoop = 0 To fiUpdate.Length - 1
                            fiLocal = New FileInfo(Path.Combine(Application.StartupPath, Trim(fiUpdate(intUpdateLoop).Name)))
                            Try
                                If fiLocal.Exists Then
                                    If fiLocal.LastWriteTime < fiUpdate(intUpdateLoop).LastWriteTime Then
                                        blnUpdateApp = True
                                    End If
                                Else
                                    blnUpdateApp = True
                                End If
                            Catch ex As Exception
                                ' A file that cannot be inspected is logged and skipped, and the
                                ' loop moves on to the next file.
                                WriteLog("Transmit/Receive files: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                                objConfiguration.WriteMeterLog(ex.Message, "Error")
                            End Try

                        Next
                    End If
                End If
                Application.DoEvents()
                ' Runs the same comparison for .sql files and shares blnUpdateApp with the dll
                ' pass, so either pass can request the update.
                If Directory.Exists(objConfiguration.alnovik_prgupdat) Then
                    diUpdate = New DirectoryInfo(objConfiguration.alnovik_prgupdat)
                    fiUpdate = diUpdate.GetFiles("*.sql")
                    If fiUpdate.Length > 0 Then
                        For intUpdateLoop = 0 To fiUpdate.Length - 1
                            fiLocal = New FileInfo(Path.Combine(Application.StartupPath, Trim(fiUpdate(intUpdateLoop).Name)))
                            Try
                                If fiLocal.Exists Then
                                    If fiLocal.LastWriteTime < fiUpdate(intUpdateLoop).LastWriteTime Then
                                        blnUpdateApp = True
                                    End If
                                Else
                                    blnUpdateApp = True
                                End If
                            Catch ex As Exception
                                WriteLog("Transmit/Receive files: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                                objConfiguration.WriteMeterLog(ex.Message, "Error")

                            End Try
                        Next
                    End If
                End If
                ' Receives the combined result of both comparison passes.
                GetVersionNumber(blnUpdateApp)
                lblTransmitMessage.Text = "The receive from office process has completed....."
                WriteLog(DateTime.Now & ":  " & "The receive from office process has completed.....")
                MessageBox.Show("The receive from office operation has completed. Press Enter to return to the menu.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The form is closed through the Close button's own handler rather than directly.
                btnClose.PerformClick()
            End If
        Catch ex As Exception
            ' Catches anything not handled above, such as a reply status that CInt cannot convert.
            WriteLog("Transmit/Receive files: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


End Class
