Imports System.IO
Imports System.Security.AccessControl
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports ICSharpCode.SharpZipLib.Zip
Imports RenroRia
Partial Public Class TransmitToOffice
    Inherits _Base

    ''' <summary>
    ''' Timestamp of the local file that fiLocal points to, taken before the download. Comparing it
    ''' with psrupdat.zip afterwards decides whether fresh data arrived. It starts as Date.MinValue,
    ''' so on the first run any downloaded zip counts as newer.
    ''' </summary>
    Private dtFileDate As Date

    ''' <summary>
    ''' Runs the whole receive in one pass. A sequence of PyroBatch commands (START, Connect,
    ''' LocalChDir, RemoteChDir, GetSync, Get, TERM) downloads psrupdat.zip and prgupdat.zip. Then
    ''' it imports the data zip only if it is newer, extracts program updates, and flags an
    ''' application update when staged .dll or .sql files are newer than or missing from the startup
    ''' folder.
    ''' </summary>
    Private Sub CaseReceive()
        Dim strClientCommand As String
        Dim lpApp As String
        Dim lpResult As String
        Dim lngbuffersize As Long
        Dim strError As String
        Dim blnTerm As Boolean
        Dim RetVal As Long
        ' Pumps pending window messages so the label change below is painted before the long
        ' blocking work starts.
        System.Windows.Forms.Application.DoEvents()
        lblTransmitMessage.Text = "Receiving office files..... Please Wait"
        WriteLog(Date.Now & ":  Receiving office files..... Please Wait")
        CopySleep(5)
        lpApp = "PyroBatch"
        strClientCommand = "START"
        ' A 128-character buffer that PyroBatch writes its reply into. lngbuffersize must stay
        ' equal to this length, and every later call reuses the same buffer.
        lpResult = Space(128)
        lngbuffersize = 128
        RetVal = 0
        blnTerm = False
        strError = ""
        System.Windows.Forms.Application.DoEvents()
        Try
            Try
                ' The START call gets its own Try so that a failure to load or call PyroBatch
                ' gives a specific message and exits. No TERM is sent because nothing was opened.
                RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
            Catch ex As Exception
                WriteLog("Transmit/Receive files: Error Message:" & ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
                MessageBox.Show("An error occurred loading PyroBatch. " & ex.Message & ". Processing cannot continue.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            ' A zero return from START is treated as failure. No session exists yet, so it exits
            ' without TERM.
            If RetVal = 0 Then
                MessageBox.Show("An error occurred opening PyroTrans.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Once START succeeds, every later failure branch sends TERM before exiting so the
            ' session is closed.
            blnTerm = True
            If blnTerm Then
                ' The connection name, driver ID and password from configuration are each wrapped
                ' in single quotes inside one command string.
                strClientCommand = "Connect -P '" & objConfiguration.PyroTransConnection & "', '" & objConfiguration.DriverID & "', '" & objConfiguration.PyroTransPassword & "'"
                RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                ' Success is read from characters 2 to 4 of the reply as an integer, and only 200
                ' to 299 passes. For example, "250" in that position continues while "550" fails.
                ' A non-numeric value makes CInt throw, which the outer Catch reports. The reply
                ' is copied to strError first because the TERM call overwrites lpResult.
                If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                    strError = lpResult
                    If blnTerm Then
                        strClientCommand = "TERM"
                        RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                        If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then

                        End If
                        MessageBox.Show("An error occurred sending the connect command. " & Microsoft.VisualBasic.Trim(strError) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
                ' The local directory is trimmed before quoting, so stray padding in configuration
                ' does not become part of the path.
                strClientCommand = "LocalChDir('" & Microsoft.VisualBasic.Trim(objConfiguration.LocalReceiveDirectory) & "')"
                RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                    System.Windows.Forms.Application.DoEvents()
                    strError = lpResult
                    If blnTerm Then
                        strClientCommand = "TERM"
                        RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                        If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then

                        End If
                        MessageBox.Show("An error occurred changing local directory. " & Microsoft.VisualBasic.Trim(strError) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
                strClientCommand = "RemoteChDir('" & Microsoft.VisualBasic.Trim(objConfiguration.RemoteReceiveDirectory) & "')"
                RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                    strError = lpResult
                    If blnTerm Then
                        strClientCommand = "TERM"
                        RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                        If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        End If
                        MessageBox.Show("An error occurred changing remote directory. " & Microsoft.VisualBasic.Trim(strError) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
                ' The old timestamp is only captured if the file exists. Otherwise dtFileDate
                ' keeps whatever value it already holds.
                If fiLocal.Exists Then
                    dtFileDate = fiLocal.LastWriteTime
                End If
                ' The data zip is fetched with GetSync. A failure here aborts the receive, like a
                ' failed connect or directory change.
                strClientCommand = "GetSync -nm psrupdat.zip"
                RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                    MessageBox.Show("An error occurred getting data file. " & Microsoft.VisualBasic.Trim(lpResult) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    strError = lpResult
                    If blnTerm Then
                        strClientCommand = "TERM"
                        RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                        If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        End If
                        MessageBox.Show("An error occurred getting data file. " & Microsoft.VisualBasic.Trim(strError) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
                ' A failure to fetch prgupdat.zip also aborts, so no data import happens unless
                ' both downloads succeed.
                strClientCommand = "Get prgupdat.zip"
                RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                    strError = lpResult
                    If blnTerm Then
                        strClientCommand = "TERM"
                        RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                        If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                        End If
                        MessageBox.Show("An error occurred getting program file. " & Microsoft.VisualBasic.Trim(strError) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
                ' Normal close of the session. A failed TERM only shows a warning, and processing
                ' still goes on to extraction.
                strClientCommand = "TERM"
                RetVal = PyroBatch(lpApp, strClientCommand, lpResult, lngbuffersize)
                If CInt(Mid(lpResult, 2, 3)) < 200 Or CInt(Mid(lpResult, 2, 3)) > 299 Then
                    MessageBox.Show("An error occurred closing PyroTrans. " & Microsoft.VisualBasic.Trim(lpResult) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
            ' fiLocal is re-pointed at the downloaded data zip. Importing only when its
            ' LastWriteTime is later than dtFileDate means an unchanged zip is not loaded twice.
            ' If the timestamp did not move, import is skipped and only the program-update checks
            ' run.
            fiLocal = New FileInfo(Microsoft.VisualBasic.Trim(objConfiguration.LocalReceiveDirectory) & "\psrupdat.zip")
            If dtFileDate < fiLocal.LastWriteTime Then
                blncopyzip = True
                ' ExtractZipFile returns False on failure. That path shows an error and exits,
                ' skipping the program-update checks below.
                If ExtractZipFile("psrupdat.zip") Then
                    System.Windows.Forms.Application.DoEvents()
                    ' Trim only affects the literal text. Each later stage appends its own line
                    ' with &= so the label builds up a running progress list.
                    lblTransmitMessage.Text = Microsoft.VisualBasic.Trim("Processing receive files...... Please wait.") & vbNewLine
                    WriteLog(Date.Now & ":  Processing receive files...... Please wait.")
                    CopySleep(5)
                    GetReceiveFiles()
                    System.Windows.Forms.Application.DoEvents()
                    lblTransmitMessage.Text &= Microsoft.VisualBasic.Trim("Confirming primary tables...... Please wait.") & vbNewLine
                    WriteLog(Date.Now & ":  Receiving office files..... Please Wait")
                    CopySleep(5)
                    System.Windows.Forms.Application.DoEvents()
                    lblTransmitMessage.Text &= Microsoft.VisualBasic.Trim("Checking received count...... Please wait.") & vbNewLine
                    WriteLog(Date.Now & ":  Checking received count...... Please wait.")
                    CopySleep(5)
                    ' Runs after GetReceiveFiles, because the counts are checked against the files
                    ' just imported.
                    CheckReceiveCounts()
                    lblTransmitMessage.Text &= Microsoft.VisualBasic.Trim("Removing source files...... Please wait.") & vbNewLine
                    WriteLog(Date.Now & ":  Removing source files...... Please wait.")
                    System.Windows.Forms.Application.DoEvents()
                    ' Forces an immediate repaint of the label before the wait loop below.
                    lblTransmitMessage.Refresh()
                    CopySleep(5)
                    ' True = False is always False, so this loop pumps messages until
                    ' blnBackgroundThread becomes True. If nothing sets that flag, the loop never
                    ' ends.
                    Do Until blnBackgroundThread Or True = False
                        System.Windows.Forms.Application.DoEvents()
                    Loop
                    ' Resets the flag after it has been observed, so a later wait starts from
                    ' False. Source files are deleted only after that signal arrives.
                    blnBackgroundThread = False
                    DeleteSourceFiles("Receive")
                    ' Consolidation records are set only when the switch is exactly "Y". Any other
                    ' value skips this step.
                    If objConfiguration.ConsolodationSwitch = "Y" Then
                        System.Windows.Forms.Application.DoEvents()
                        lblTransmitMessage.Text &= Microsoft.VisualBasic.Trim("Setting consolidation records...... Please wait.") & vbNewLine
                        WriteLog(Date.Now & ":  Setting consolidation records...... Please wait.")
                        CopySleep(5)
                        SetConsolodation()
                    End If
                Else
                    MessageBox.Show("Could not extract the data files from the zip file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If
            ' Program-update extraction failure only warns. The version check and completion still
            ' run.
            If System.IO.File.Exists(Microsoft.VisualBasic.Trim(objConfiguration.LocalReceiveDirectory) & "\prgupdat.zip") Then
                If Not ExtractZipFile("prgupdat.zip") Then
                    MessageBox.Show("Could not extract the program updates zip file.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
            ' Compares each staged .dll against the copy with the same name in the startup folder.
            ' A missing local file, or one with an older LastWriteTime, sets blnUpdateApp. An
            ' error on one file is logged and the loop moves to the next file.
            If System.IO.Directory.Exists(objConfiguration.alnovik_prgupdat) Then
                diUpdate = New DirectoryInfo(objConfiguration.alnovik_prgupdat)
                fiUpdate = diUpdate.GetFiles("*.dll")
                If fiUpdate.Length > 0 Then
                    For intUpdateLoop = 0 To fiUpdate.Length - 1
                        fiLocal = New FileInfo(Application.StartupPath & "\" & Microsoft.VisualBasic.Trim(fiUpdate(intUpdateLoop).Name))
                        Try
                            If fiLocal.Exists Then
                                If fiLocal.LastWriteTime < fiUpdate(intUpdateLoop).LastWriteTime Then
                                    blnUpdateApp = True
                                End If
                            Else
                                blnUpdateApp = True
                            End If
                        Catch ex As Exception
                            WriteLog("Transmit/Receive files: Error Message:" & ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
                            objConfiguration.WriteMeterLog(ex.Message, "Error")
                        End Try
                    Next
                End If
            End If

            ' The same newer-or-missing comparison is repeated for staged .sql files. Either kind
            ' of file can set blnUpdateApp, and nothing in this method sets it back to False.
            If System.IO.Directory.Exists(objConfiguration.alnovik_prgupdat) Then
                diUpdate = New DirectoryInfo(objConfiguration.alnovik_prgupdat)
                fiUpdate = diUpdate.GetFiles("*.sql")
                If fiUpdate.Length > 0 Then
                    For intUpdateLoop = 0 To fiUpdate.Length - 1
                        fiLocal = New FileInfo(Application.StartupPath & "\" & Microsoft.VisualBasic.Trim(fiUpdate(intUpdateLoop).Name))
                        Try
                            If fiLocal.Exists Then
                                If fiLocal.LastWriteTime < fiUpdate(intUpdateLoop).LastWriteTime Then
                                    blnUpdateApp = True
                                End If
                            Else
                                blnUpdateApp = True
                            End If
                        Catch ex As Exception
                            WriteLog("Transmit/Receive files: Error Message:" & ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
                            objConfiguration.WriteMeterLog(ex.Message, "Error")
                        End Try
                    Next
                End If
            End If
            ' Passes the combined update flag on after both scans, so one newer .dll or .sql is
            ' enough to set it.
            GetVersionNumber(blnUpdateApp)
            lblTransmitMessage.Text &= "The receive from office process has completed....." & vbNewLine
            WriteLog(Date.Now & ":  The receive from office process has completed.....")
            ' Completion is reported with the Error icon and caption. btnClose.PerformClick then
            ' raises the button's Click handler to leave the screen.
            MessageBox.Show("The receive from office operation has completed. Press Enter to return to the menu.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            btnClose.PerformClick()
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            MessageBox.Show("An error occurred receiving office files. " & ex.Message & ". Processing cannot continue.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
