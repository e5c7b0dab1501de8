' Resends driver upload batches that the user picks, then pulls the office's data and program
' update archives in the same session. CaseReSend first calls GetReSendFiles, which empties the
' send folder and copies the picked batches into it, so the later upload of every file in that
' folder carries only those batches. CaseReSend then runs a PyroBatch session as a fixed series of
' text commands and stops at the first reply whose status falls outside 200 to 299. After the
' session it processes the data archive only if its write time moved forward, then scans the
' update folder for newer program files.
Option Explicit On
Imports System.IO
Partial Public Class TransmitToOffice
    Inherits _Base

    ''' <summary>
    ''' Runs the whole resend-and-receive pass on the UI thread. Application.DoEvents and CopySleep
    ''' pauses let the status label repaint between steps. Every early Exit Sub leaves the form
    ''' open, while a run that reaches the end closes it through btnClose.
    ''' </summary>
    Private Sub CaseReSend()
        ' intPtrC takes PyroBatch's return value, which is only tested after START, where zero
        ' fails. lpResult is the reply buffer, whose characters 2 to 4 carry a numeric status.
        ' blnPyrotrans records that START succeeded.
        Dim intPtrC As Long
        Dim nSize As Long
        Dim lpApp As String
        Dim lpBuffer As String
        Dim lpResult As String
        Dim blnPyrotrans As Boolean
        Dim strPyroMsg As String

        Application.DoEvents()
        lblTransmitMessage.Text = "Resending driver files and receiving office files..... Please Wait"
        WriteLog(Date.Now & ":  Resending driver files and receiving office files..... Please Wait")
        CopySleep(5)

        Try

            ' On False nothing has been staged or sent and no session is opened; the Else branch
            ' below only updates the label.
            If GetReSendFiles() = True Then
                Application.DoEvents()

                lpApp = "PyroBatch"
                lpBuffer = "START"
                ' The reply buffer is pre-filled with 128 spaces and nSize passes that length, so
                ' PyroBatch writes into a string of known size. Every later command reuses this
                ' same buffer and overwrites the previous reply.
                lpResult = Space(128)
                nSize = 128
                intPtrC = 0
                blnPyrotrans = False
                strPyroMsg = ""
                Try
                    ' A failure to load or call PyroBatch is caught here rather than by the outer
                    ' handler, so the user sees a specific loading message before the method
                    ' stops.
                    intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                Catch inputException As Exception
                    WriteLog("Transmit/Receive files: Error Message:" & inputException.Message & "Error Description :" & inputException.StackTrace & " Line No: " & FindLineNumber(inputException))
                    MessageBox.Show("An error occurred loading PyroBatch.  " & inputException.Message & ". Processing cannot continue.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try

                ' A zero return from START means no session exists, so there is nothing to send
                ' TERM to before leaving.
                If intPtrC = 0 Then
                    MessageBox.Show("An error occurred opening PyroTrans.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Else
                    blnPyrotrans = True
                End If

                'Login to RTrans
                If blnPyrotrans = True Then

                    ' The driver ID serves both as a login argument here and, further down, as the
                    ' name of the remote subfolder.
                    lpBuffer = "Connect -P '" & objConfiguration.PyroTransConnection & "', '" & objConfiguration.DriverID & "', '" & objConfiguration.PyroTransPassword & "'"
                    intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)

                    ' The status is read from characters 2 to 4 of the reply. A reply such as "
                    ' 226 ok" gives 226 and passes, while " 550 no" gives 550 and fails. A slice
                    ' that is not numeric makes CInt throw, which goes to the outer Catch.
                    If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        ' The failing reply is saved before TERM overwrites lpResult, so the
                        ' message box reports why the connect failed and not the TERM reply. Every
                        ' later step repeats this save, TERM, message and exit pattern.
                        strPyroMsg = lpResult
                        If blnPyrotrans = True Then
                            lpBuffer = "TERM"
                            intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                            If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                            End If
                            MessageBox.Show("An error occurred connecting. " & Trim(strPyroMsg) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    End If

                    ' Uploads are taken from the send folder, which GetReSendFiles has just
                    ' refilled with only the chosen batches.
                    lpBuffer = "LocalChDir('" & Trim(objConfiguration.alnovik_send) & "')"
                    intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                    If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        strPyroMsg = lpResult
                        If blnPyrotrans = True Then
                            lpBuffer = "TERM"
                            intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                            If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                            End If
                            MessageBox.Show("An error occurred changing local directory. " & Trim(strPyroMsg) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    End If

                    ' The session first moves to the remote send root, and only then into the
                    ' driver's subfolder below it.
                    lpBuffer = "RemoteChDir('" & Trim(objConfiguration.RemoteSendDirectory) & "')"
                    intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                    If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        strPyroMsg = lpResult
                        If blnPyrotrans = True Then
                            lpBuffer = "TERM"
                            intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                            If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                            End If
                            MessageBox.Show("An error occurred changing remote directory. " & Trim(strPyroMsg) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    End If

                    ' The root and the driver ID are joined with nothing between them, and a slash
                    ' is added after the ID. For example, root "/in/" and driver "D07" give
                    ' "/in/D07/", so any separator before the ID has to come from the root value.
                    lpBuffer = "RemoteChDir('" & Trim(objConfiguration.RemoteSendDirectory) & Trim(objConfiguration.DriverID) & "/')"
                    intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                    If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        strPyroMsg = lpResult
                        If blnPyrotrans = True Then
                            lpBuffer = "TERM"
                            intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                            If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                            End If
                            MessageBox.Show("An error occurred changing remote driver directory. " & Trim(strPyroMsg) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    End If

                    ' Uploads every file in the current local directory, which is the send folder,
                    ' into the driver subfolder.
                    lpBuffer = "Put *.*"
                    intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)

                    If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        strPyroMsg = lpResult
                        If blnPyrotrans = True Then
                            lpBuffer = "TERM"
                            intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                            If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                            End If
                            MessageBox.Show("An error occurred sending driver files. " & Trim(strPyroMsg) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    End If

                    ' Takes the write time of whatever file fiLocal refers to at this point as the
                    ' baseline for the comparison after the download. If that file does not exist,
                    ' dtFileDate keeps the value it already held.
                    If fiLocal.Exists = True Then
                        dtFileDate = fiLocal.LastWriteTime
                    End If

                    ' Downloads land in LocalReceiveDirectory, which is where the archive checks
                    ' below look for psrupdat.zip and prgupdat.zip.
                    lpBuffer = "LocalChDir('" & Trim(objConfiguration.LocalReceiveDirectory) & "')"
                    intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)

                    If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        strPyroMsg = lpResult
                        If blnPyrotrans = True Then
                            lpBuffer = "TERM"
                            intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                            If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                            End If
                            MessageBox.Show("An error occurred changing local directory. " & Trim(strPyroMsg) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    End If

                    ' The data archive is fetched with GetSync and the program archive with a
                    ' plain Get. Either failing reply sends TERM and ends the method before any
                    ' received file is processed.
                    lpBuffer = "GetSync -nm psrupdat.zip"
                    intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)

                    If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        strPyroMsg = lpResult
                        If blnPyrotrans = True Then
                            lpBuffer = "TERM"
                            intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                            If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                            End If
                            MessageBox.Show("An error occurred getting data file. " & Trim(strPyroMsg) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    End If

                    lpBuffer = "Get prgupdat.zip"
                    intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)

                    If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        strPyroMsg = lpResult
                        If blnPyrotrans = True Then
                            lpBuffer = "TERM"
                            intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)
                            If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                            End If
                            MessageBox.Show("An error occurred getting program file. " & Trim(strPyroMsg) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    End If

                    ' A failed close only shows a warning. Processing of the downloaded files
                    ' still goes ahead.
                    lpBuffer = "TERM"
                    intPtrC = PyroBatch(lpApp, lpBuffer, lpResult, nSize)

                    If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        MessageBox.Show("An error occurred closing PyroTrans.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If

                    ' fiLocal is repointed at the downloaded data archive so that its write time
                    ' can be compared with the baseline taken before the download.
                    fiLocal = New FileInfo(Trim(objConfiguration.LocalReceiveDirectory) & "\psrupdat.zip")

                    ' Only a write time later than the baseline triggers processing. If the
                    ' archive is unchanged, the method skips straight to the application update
                    ' check.
                    If dtFileDate < fiLocal.LastWriteTime Then
                        ' The flag is set before extraction is attempted, so it stays True even
                        ' when extraction fails.
                        blncopyzip = True
                        If ExtractZipFile("psrupdat.zip") = True Then
                            Application.DoEvents()
                            lblTransmitMessage.Text = Trim("Processing receive files...... Please wait.")
                            WriteLog(Date.Now & ":  Processing receive files...... Please wait.")

                            CopySleep(5)

                            ' Received data is loaded and applied before the count check, and the
                            ' count check comes before the source files are removed.
                            GetSendReceiveData("Receive")
                            GetReceiveFiles()

                            Application.DoEvents()
                            lblTransmitMessage.Text = Trim("Confirming primary tables...... Please wait.")
                            WriteLog(Date.Now & ":  Confirming primary tables...... Please wait.")
                            lblTransmitMessage.Refresh()
                            CopySleep(5)

                            Application.DoEvents()
                            lblTransmitMessage.Text = Trim("Checking received count...... Please wait.")
                            WriteLog(Date.Now & ":  Checking received count...... Please wait.")
                            lblTransmitMessage.Refresh()
                            CopySleep(5)

                            CheckReceiveCounts()

                            Application.DoEvents()
                            lblTransmitMessage.Text = Trim("Removing source files...... Please wait.")
                            WriteLog(Date.Now & ":  Removing source files...... Please wait.")
                            lblTransmitMessage.Refresh()
                            CopySleep(5)
                            ' Polls every 50 ms, pumping messages, until blnBackgroundThread
                            ' becomes True. The flag is set outside this method, and the loop has
                            ' no timeout. Resetting it to False afterwards makes the next wait
                            ' start from False.
                            While True
                                If blnBackgroundThread Then
                                    Exit While
                                End If
                                Application.DoEvents()
                                System.Threading.Thread.Sleep(50)
                            End While

                            blnBackgroundThread = False

                            ' Source files are deleted only after the wait above has ended.
                            DeleteSourceFiles("Receive")

                            ' Consolidation runs only on an exact "Y" value of the switch.
                            If objConfiguration.ConsolodationSwitch = "Y" Then
                                Application.DoEvents()
                                lblTransmitMessage.Text = Trim("Setting consolidation records...... Please wait.")
                                WriteLog(Date.Now & ":  Setting consolidation records...... Please wait.")
                                CopySleep(5)
                                SetConsolodation()
                                Application.DoEvents()
                            End If
                        Else
                            ' A failed extraction stops the method here, so the update scan,
                            ' GetVersionNumber and the closing click are all skipped.
                            MessageBox.Show("Could not extract the data files from the zip file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    End If

                    Application.DoEvents()
                    lblTransmitMessage.Text = Trim("Checking for application update...... Please wait.")
                    WriteLog(Date.Now & ":  Checking for application update...... Please wait.")
                    CopySleep(5)

                    Application.DoEvents()
                    ' If extraction fails, the scan below still runs on whatever files are already
                    ' in alnovik_prgupdat.
                    If File.Exists(Trim(objConfiguration.LocalReceiveDirectory) & "\prgupdat.zip") = True Then
                        If ExtractZipFile("prgupdat.zip") = False Then
                            MessageBox.Show("Could not extract the program updates zip file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    End If
                    ' A DLL in the update folder counts as an update when the startup folder has
                    ' no file of that name, or when its copy there is older. This method only ever
                    ' sets blnUpdateApp to True, so a True already held from before is kept.
                    If Directory.Exists(objConfiguration.alnovik_prgupdat) = True Then
                        diUpdate = New DirectoryInfo(objConfiguration.alnovik_prgupdat)
                        fiUpdate = diUpdate.GetFiles("*.dll")
                        If fiUpdate.Length > 0 Then
                            For intUpdateLoop = 0 To fiUpdate.Length - 1
                                ' Each file is checked inside its own Try. An error is written to
                                ' both logs and the scan continues with the next file.
                                fiLocal = New FileInfo(Application.StartupPath & "\" & Trim(fiUpdate(intUpdateLoop).Name))
                                Try
                                    If fiLocal.Exists = True Then
                                        If fiLocal.LastWriteTime < fiUpdate(intUpdateLoop).LastWriteTime Then
                                            blnUpdateApp = True
                                        End If
                                    Else
                                        blnUpdateApp = True
                                    End If
                                    Application.DoEvents()
                                Catch Exinstall As Exception
                                    WriteLog("Transmit/Receive files: Error Message:" & Exinstall.Message & "Error Description :" & Exinstall.StackTrace & " Line No: " & FindLineNumber(Exinstall))
                                    objConfiguration.WriteMeterLog(Exinstall.Message, "Error")
                                End Try
                            Next
                        End If
                    End If
                    ' The update folder is scanned again for SQL files, using the same name and
                    ' write-time test as for the DLLs.
                    If Directory.Exists(objConfiguration.alnovik_prgupdat) = True Then
                        diUpdate = New DirectoryInfo(objConfiguration.alnovik_prgupdat)
                        fiUpdate = diUpdate.GetFiles("*.sql")
                        If fiUpdate.Length > 0 Then
                            For intUpdateLoop = 0 To fiUpdate.Length - 1
                                fiLocal = New FileInfo(Application.StartupPath & "\" & Trim(fiUpdate(intUpdateLoop).Name))
                                Try
                                    If fiLocal.Exists = True Then
                                        If fiLocal.LastWriteTime < fiUpdate(intUpdateLoop).LastWriteTime Then
                                            blnUpdateApp = True
                                        End If
                                    Else
                                        blnUpdateApp = True
                                    End If
                                Catch Exinstall As Exception
                                    WriteLog("Transmit/Receive files: Error Message:" & Exinstall.Message & "Error Description :" & Exinstall.StackTrace & " Line No: " & FindLineNumber(Exinstall))
                                    objConfiguration.WriteMeterLog(Exinstall.Message, "Error")
                                End Try
                                Application.DoEvents()
                            Next
                        End If
                    End If
                    ' GetVersionNumber receives the combined result of both scans.
                    GetVersionNumber(blnUpdateApp)
                    lblTransmitMessage.Text = "The receive from office process has completed....."
                    WriteLog(Date.Now & ":  The receive from office process has completed.....")
                    MessageBox.Show("The receive from office operation has completed. Press Enter to return to the menu.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    btnClose.PerformClick()
                End If
            Else
                ' GetReSendFiles has already shown the reason in a message box, so this branch
                ' only updates the label and log.
                lblTransmitMessage.Text = "There were no files or none selected to resend. Click on Close button to return."
                WriteLog(Date.Now & ":  There were no files or none selected to resend. Click on Close button to return.")
                Exit Sub
            End If

        Catch inputException As Exception
            WriteLog("Transmit/Receive files: Error Message:" & inputException.Message & "Error Description :" & inputException.StackTrace & " Line No: " & FindLineNumber(inputException))
            MessageBox.Show(inputException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the list of resend candidates, lets the user choose from it, and stages the choice in
    ''' the send folder. Returns True only after a confirmed selection has been copied. No
    ''' candidates, no selection or any exception all give False.
    ''' </summary>
    Private Function GetReSendFiles() As Boolean

        Dim diDirectoryInfo As New DirectoryInfo(objConfiguration.alnovik_resend)
        Dim fiFileInfo As FileInfo
        Dim strDriverId As String = Trim(objConfiguration.DriverID)
        Dim strHour As String
        Dim strMinute As String
        Dim drTemp As DataRow
        Dim dvTemp As DataView
        Dim dtTemp As DataTable
        Dim loLookup As Lookup
        Dim DisplayMember As String
        Dim ValueMember As String
        Dim ColumnCaption As String
        Dim ListValueReturn() As String
        Dim diSearch As DirectoryInfo
        Dim fiArray() As FileInfo
        Dim intDeleteCount As Integer
        Dim intSelectedCount As Integer
        Dim strSearchPattern As String

        Try
            ' A table left over from an earlier call is removed first, because adding a second
            ' table with the same name to the DataSet would throw.
            If dsSendReceive.Tables.Contains("tblResendList") Then
                dsSendReceive.Tables.Remove("tblResendList")
            End If

            dtTemp = New DataTable

            dtTemp.Columns.Add("Display-FileName", Type.GetType("System.String"))
            dtTemp.Columns.Add("Display-FileDesc", Type.GetType("System.String"))
            dtTemp.Columns.Add("Display-FileDate", Type.GetType("System.DateTime"))
            dtTemp.TableName = "tblResendList"

            dsSendReceive.Tables.Add(dtTemp)

            ' Only files whose extension is a dot plus the trimmed driver ID are listed. For
            ' driver "D07", "240315.D07" is kept and "240315.D08" is skipped.
            For Each fiFileInfo In diDirectoryInfo.GetFiles()
                If fiFileInfo.Extension = "." & strDriverId Then
                    drTemp = dsSendReceive.Tables("tblResendList").NewRow()
                    drTemp("Display-FileName") = fiFileInfo.Name
                    strHour = Trim(Hour(fiFileInfo.LastWriteTime()))
                    strMinute = Trim(Minute(fiFileInfo.LastWriteTime()))
                    ' The description appends characters 3-4, 5-6 and 1-2 of the name, joined by
                    ' slashes. So "240315.D07" becomes "240315.D07 03/15/24".
                    drTemp("Display-FileDesc") = Trim(fiFileInfo.Name) & " " & Trim(Mid(Trim(fiFileInfo.Name), 3, 2)) & "/" & Trim(Mid(Trim(fiFileInfo.Name), 5, 2)) & "/" & Trim(Mid(Trim(fiFileInfo.Name), 1, 2))
                    ' The date column holds the file's creation time.
                    drTemp("Display-FileDate") = fiFileInfo.CreationTime
                    dsSendReceive.Tables("tblResendList").Rows.Add(drTemp)
                End If
            Next

            ' Names are sorted from highest to lowest, so "240315.D07" is listed before
            ' "240301.D07".
            dvTemp = New DataView(dtTemp, "", "Display-FileName DESC", DataViewRowState.CurrentRows)

            If dvTemp.Count > 0 Then
                loLookup = New Lookup
                DisplayMember = "Display-FileDesc"
                ValueMember = "Display-FileName"
                ColumnCaption = "File Name"
                loLookup.DisplayMember = DisplayMember
                loLookup.ValueMember = ValueMember
                loLookup.ColumnCaption = ColumnCaption
                loLookup.FormText = "Re-transmit Files Selection"
                loLookup.MultiSelectionMode = True
                ' The dialog gets a sorted copy made by ToTable; dtTemp itself stays in the order
                ' the files were found.
                loLookup.LookupDataTable = dvTemp.ToTable
                ' The dialog hands back its result through the shared configuration object.
                ' ClearSelected is set before it opens, and ListItemSelected and ListReturnValue
                ' are read after it closes.
                objConfiguration.ClearSelected = True
                loLookup.ShowDialog()

                If Not loLookup Is Nothing Then
                    loLookup.Dispose()
                End If

                ' The send folder is emptied only after a confirmed selection. That way the later
                ' upload of all files carries only the chosen batches, and a cancelled choice
                ' leaves the folder untouched.
                If objConfiguration.ListItemSelected = True Then
                    strSearchPattern = "*.*"
                    diSearch = New DirectoryInfo(objConfiguration.alnovik_send)
                    fiArray = diSearch.GetFiles(strSearchPattern)
                    For intDeleteCount = 0 To fiArray.Length - 1
                        ' The folder path is joined directly to the file name, so alnovik_send
                        ' and alnovik_resend must end with a path separator.
                        If File.Exists(objConfiguration.alnovik_send & Trim(fiArray(intDeleteCount).Name)) = True Then
                            File.Delete(objConfiguration.alnovik_send & Trim(fiArray(intDeleteCount).Name))
                        End If
                    Next
                    ' The chosen values come back as one string separated by "!". A limit of -1
                    ' keeps every piece.
                    ListValueReturn = Split(objConfiguration.ListReturnValue, "!", -1, CompareMethod.Text)
                    For intSelectedCount = 0 To ListValueReturn.Length - 1
                        ' Each choice is cut to its first six characters. A pick of "240315.D07"
                        ' therefore copies every resend file whose name starts with "240315",
                        ' whatever its extension.
                        strSearchPattern = Mid((ListValueReturn(intSelectedCount)), 1, 6) & "*.*"
                        diSearch = New DirectoryInfo(objConfiguration.alnovik_resend)
                        fiArray = diSearch.GetFiles(strSearchPattern)

                        For intDeleteCount = 0 To fiArray.Length - 1
                            ' Overwrite is on, so when two choices share a prefix and match the
                            ' same files, the second copy replaces the first instead of throwing.
                            File.Copy(objConfiguration.alnovik_resend & Trim(fiArray(intDeleteCount).Name), objConfiguration.alnovik_send & Trim(fiArray(intDeleteCount).Name), True)
                        Next
                    Next
                    GetReSendFiles = True
                Else
                    MessageBox.Show("There were no files selected to re-transmit.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    GetReSendFiles = False
                End If
            Else
                MessageBox.Show("There were no files found to re-transmit.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                GetReSendFiles = False
            End If


        Catch inputException As Exception
            ' Any failure, even one partway through copying, leaves the return value at its
            ' default False, so CaseReSend opens no session. Files already copied stay in the send
            ' folder.
            WriteLog("Transmit/Receive files: Error Message:" & inputException.Message & "Error Description :" & inputException.StackTrace & " Line No: " & FindLineNumber(inputException))
            MessageBox.Show(inputException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function

End Class
