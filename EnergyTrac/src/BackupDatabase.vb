' When the form is first shown, it backs up the database and builds BackFiles.zip from the files
' in the startup folder's subfolders. A progress bar advances once for each subfolder it zips.
' Afterwards it copies both the database and the zip to a folder prefix taken from CheckDrives.
' Failures are shown in a message box and appended to a daily log; WriteLog opens the shared log
' stream, writes and then closes it for every entry. FindLineNumber adds a line number to each log
' entry.
Imports System.IO

Public Class BackupDatabase

    ''' <summary>
    ''' Holds the error text that the configuration's Backupfile and UpdateLastBackupDate calls fill
    ''' in, so BackupDB can rethrow it.
    ''' </summary>
    Dim strErrMsg As String

    ''' <summary>
    ''' Shared so that OpenFile, WriteLog and CloseFile work on the same stream; they must run in
    ''' that order for each log entry.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter

    Private Sub BackupDatabase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim strErr As String = ""
        Try
            Dim dirInfo As New System.IO.DirectoryInfo(Application.StartupPath)
            Dim dirs As System.IO.DirectoryInfo() = dirInfo.GetDirectories

            ProgressBarControl1.Properties.Minimum = 1
            ProgressBarControl1.Properties.Maximum = CInt(ProgressBarControl1.Properties.Minimum = 1)
            ' The maximum is tied to the number of subfolders, since BackupFiles performs one step
            ' for each subfolder it zips.
            ProgressBarControl1.Properties.Maximum = dirs.Length - 6
            ProgressBarControl1.Properties.Step = 1
            ProgressBarControl1.Show()
            ProgressBarControl1.Properties.Step = 1

            dirInfo = Nothing
            dirs = Nothing

            ' BackupDB handles its own errors, so BackupFiles still runs after a failed database
            ' backup.
            BackupDB()
            BackupFiles()

            'After backing up files and database, close the form.
            If ProgressBarControl1.Position = ProgressBarControl1.Properties.Maximum Then Me.Close()

            ' back up files to the location
            CheckDrives(strErr)

            ' if there is a drive which has been selected and it is
            ' different than the default drive (i.e. C:\) then write the
            ' files
            ' Validation copy backup database to the share location if it available 
            If strErr IsNot Nothing And Trim(strErr) <> "" Then
                ' The strErr prefix is joined directly to the file names, so it must already end
                ' in a path separator; both copies overwrite files already at the destination.
                Try
                    System.IO.File.Copy(Application.StartupPath & "\" & Startup.objConfiguration.DatabaseName & "", Trim(strErr) & Startup.objConfiguration.DatabaseName, True)
                    System.IO.File.Copy(Application.StartupPath & "\BackFiles.zip", Trim(strErr) & "BackFiles.zip", True)
                Catch ex As Exception
                    Me.WriteLog("Backup DataBase: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                End Try
            End If
        Catch ex As Exception
            My.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Backup DataBase: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Produces the database backup through the configuration object, then records the backup date.
    ''' Any failure becomes an exception, which is shown and logged here and not passed to the
    ''' caller.
    ''' </summary>
    Private Sub BackupDB()
        Try
            Dim intBackupInterval As Integer = Startup.objConfiguration.BackupInterval
            Dim NeedBackup As Boolean = True
            ' set the backup conditional until later
            If NeedBackup = False Then
                Exit Sub
            End If

            ' Backupfile reports failure by returning False and putting its reason in strErrMsg;
            ' throwing that reason lets the Catch below show it.
            If Startup.objConfiguration.Backupfile(Application.StartupPath, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            If Startup.objConfiguration.UpdateLastBackupDate(strErrMsg) = False Then
                Throw New Exception("The last backup date did not update.")
            Else
                ' The in-memory LastBackupDate is set only after the stored update succeeds, and
                ' it takes the BillingDate value.
                Startup.objConfiguration.LastBackupDate = Startup.objConfiguration.BillingDate
            End If
        Catch ex As Exception
            My.Forms.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Backup DataBase: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds BackFiles.zip in the startup folder. It stages the resend files into a local resend
    ''' folder first, then adds every file of each subfolder not in the exclusion list. The zip is
    ''' closed before the staged resend folder is removed.
    ''' </summary>
    Private Sub BackupFiles()
        Dim intBackupInterval As Integer = Startup.objConfiguration.BackupInterval
        Dim NeedBackup As Boolean = True

        ' set the backup conditional until later
        If NeedBackup = False Then
            Exit Sub
        End If
        Dim strFiles As String = ""
        Dim retry As Integer = 1
        Dim i As Integer
        Dim x As Integer
        Dim boolZipClosed As Boolean = False
        ' the retry factor is 18 so there would be no infinite
        ' timeout issues
        Startup.objConfiguration.boolCancelBackup = False
        If System.IO.File.Exists(Application.StartupPath + "\BackFiles.zip") Then
            System.IO.File.Delete(Application.StartupPath + "\BackFiles.zip")
        End If

        ' Waits for the deleted zip to disappear. With retry starting at 1, it sleeps up to 18
        ' times for one second each, about 18 seconds, and gives up on the nineteenth check.
        Do While System.IO.File.Exists(Application.StartupPath + "\BackFiles.zip")
            If retry > 18 Then
                My.Forms.MessageBox.Show("The zip file delete has timed out. " & Microsoft.VisualBasic.Chr(13) & Microsoft.VisualBasic.Chr(10) & "Please contact Energy Trac support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            retry += 1
            System.Threading.Thread.Sleep(1000)
        Loop

        Try
            ' If the zip cannot be created, the method stops here, so no resend staging or file
            ' zipping is attempted.
            Startup.objConfiguration.CreateZip(Application.StartupPath + "\BackFiles.zip")

        Catch ex As Exception
            My.Forms.MessageBox.Show("An error occurred creating the file backup zip. " & ex.Message & Microsoft.VisualBasic.Chr(13) & Microsoft.VisualBasic.Chr(10) & " Please contact Energy Trac support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Backup DataBase: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Exit Sub
        End Try


        Try
            ' now go through the order and archive the cmk\coop resend
            ' files

            If System.IO.Directory.Exists(Startup.objConfiguration.alnovik_resend) = True Then
                ' A resend folder left by an earlier run is emptied back into alnovik_resend
                ' first, so the copy below, which does not overwrite, finds no clashing names.
                If System.IO.Directory.Exists(Application.StartupPath & "\resend") = False Then
                    System.IO.Directory.CreateDirectory(Application.StartupPath & "\resend")
                Else
                    Dim dirResend As New DirectoryInfo(Application.StartupPath & "\resend")
                    Dim filesResend As FileInfo() = dirResend.GetFiles("*.*")
                    For i = 0 To filesResend.Length - 1
                        ' alnovik_resend is joined to the file name directly, so it must end in a
                        ' path separator.
                        System.IO.File.Copy(filesResend(i).FullName, Startup.objConfiguration.alnovik_resend & Trim(filesResend(i).Name), True)
                        System.IO.File.Delete(filesResend(i).FullName)
                    Next i
                    dirResend = Nothing
                    filesResend = Nothing
                End If
                ' This two-argument File.Copy does not overwrite and throws if a file already
                ' exists, which is why the staging folder is emptied first.
                Dim dir As New DirectoryInfo(Startup.objConfiguration.alnovik_resend)
                Dim files As FileInfo() = dir.GetFiles("*.*")
                For i = 0 To files.Length - 1
                    System.IO.File.Copy(files(i).FullName, Application.StartupPath & "\resend\" & files(i).Name)
                Next i
            End If

            Dim dirInfo As New System.IO.DirectoryInfo(Application.StartupPath)
            Dim dirs As System.IO.DirectoryInfo() = dirInfo.GetDirectories
            ProgressBarControl1.Text = "Backing up files....."
            ProgressBarControl1.Refresh()
            ' DoEvents lets the form repaint the progress text before the long zipping loop
            ' starts.
            Application.DoEvents()
            For i = 0 To dirs.Length - 1
                ' check to see if this directory is not a directory we want to back up
                ' or is not to be compressed

                If dirs(i).Name <> "Common" And dirs(i).Name <> "HelpFiles" And dirs(i).Name <> "LCR" And dirs(i).Name <> "MidcomMatrix" And dirs(i).Name <> "SQL" And dirs(i).Name <> "Meterlogs" And dirs(i).Name <> "SendReceivelogs" Then
                    Dim fi As System.IO.FileInfo() = dirs(i).GetFiles
                    ' this loop will go through all files in the directory if 
                    ' the user cancels, exit the loop and the procedure
                    For x = 0 To fi.Length - 1
                        ' Each entry is named folder\file, relative to the startup path given as
                        ' the second argument, so the zip keeps the subfolder layout.
                        Startup.objConfiguration.WriteFileToZip(Trim(dirs(i).Name) & "\" & Trim(fi(x).Name), Application.StartupPath)
                        If Startup.objConfiguration.boolCancelBackup = True Then
                            Exit For
                        End If
                    Next x
                    ' On cancel the method returns right away, so neither CloseZip nor the resend
                    ' cleanup below runs.
                    If Startup.objConfiguration.boolCancelBackup = True Then
                        Exit Sub
                    End If
                    ProgressBarControl1.PerformStep()
                    ProgressBarControl1.Update()
                End If
            Next i

            Startup.objConfiguration.CloseZip()
            ' Marks the zip as closed so the Catch block does not try to close it a second time.
            boolZipClosed = True

            ' delete all of the files process above in the cmk\coop resend folder
            ' for further migration
            If System.IO.Directory.Exists(Application.StartupPath & "\resend\") = True Then
                Dim dirResend As New DirectoryInfo(Application.StartupPath & "\resend\")
                Dim filesResend As FileInfo() = dirResend.GetFiles("*.*")
                For i = 0 To filesResend.Length - 1
                    System.IO.File.Delete(Application.StartupPath & "\resend\" & filesResend(i).Name)
                Next i
                ' Directory.Delete without the recursive flag needs an empty folder, which is why
                ' each file is deleted first.
                System.IO.Directory.Delete(Application.StartupPath & "\resend\")
            End If

        Catch ex As Exception
            My.Forms.MessageBox.Show("An error occurred updating the file backup zip. " & ex.Message & " Please contact Energy Trac support.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Backup DataBase: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            ' The zip is closed on failure as well, and any error from that close is discarded so
            ' the error already reported stays the one the user sees.
            If boolZipClosed = False Then
                Try
                    Startup.objConfiguration.CloseZip()
                Catch exZip As Exception

                End Try
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Opens one log file per day under ETLogs and leaves the shared stream and writer open for
    ''' WriteLog to use.
    ''' </summary>
    Sub OpenFile()
        Dim strFile As String

        Try
            '  set logfile

            If Not System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' The slashes in the short date are replaced because they are not allowed in a file
            ' name.
            strFile = Application.StartupPath & "\ETLogs\" & "ETLogs-" & Replace((Now.ToShortDateString.Trim), "/", "_") & ".log"

            If System.IO.File.Exists(strFile) Then
                fileStream = New FileStream(strFile, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFile, FileMode.Create, FileAccess.Write)
            End If


            ' If an earlier step throws, the shared fields keep their old values, and WriteLog's
            ' write then fails and is caught there.
            streamWriter = New StreamWriter(fileStream)

        Catch ex As Exception
            My.Forms.MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Sub WriteLog(ByVal strComments As String)
        Try

            OpenFile()
            ' Each entry is a timestamped line followed by a separator line, and the file is
            ' closed again right away so nothing stays locked between entries.
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            My.Forms.MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Sub CloseFile()

        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            My.Forms.MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the line number as text, taken from the last frame of the exception's stack trace.
    ''' That frame is the outermost method in the trace, which is where the exception was caught.
    ''' </summary>
    Function FindLineNumber(ByVal ex1 As Exception) As String

        Dim msg As String
        Try
            Dim LineNumber As Integer
            Dim stackFrame As StackFrame
            ' Passing True collects file and line details. Without debug symbols,
            ' GetFileLineNumber returns 0, so the result is "0" and not the fallback text.
            Dim stackTrace As New StackTrace(ex1, True)
            ' With an empty trace the index is -1 and GetFrame gives no frame, so the next line
            ' throws and the Catch returns the fallback message.
            stackFrame = stackTrace.GetFrame(stackTrace.FrameCount - 1)

            LineNumber = stackFrame.GetFileLineNumber()
            msg = Convert.ToString(LineNumber)

        Catch ex As Exception
            msg = "Line Number not found."
        End Try

        Return msg
    End Function


End Class
