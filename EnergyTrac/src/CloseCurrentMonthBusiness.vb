' Runs either the end-of-month or the end-of-day close, chosen by CloseType, which must be set
' before the form is shown. After a Yes/No confirmation, the month path purges database records
' through objEndOfDay. It then deletes dated document files older than 1095 days and log files
' older than 90 days, and moves older resend files aside. The day path clears old logs, then
' updates inventory, day flags, the inspection flag and route data through objEndOfDay. It then
' zips application folders, backs up the database at the configured interval, and copies both to
' the drive named by CheckDrives. Each step's wrapper catches and reports its own error, so a
' failed step does not stop the later ones; errors go to a daily log under ETLogs through the
' shared stream fields.
Imports System.IO
Imports System.Management
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars
Imports RenroRia.clsConfiguration

Public Class CloseCurrentMonthBusiness

    ''' <summary>
    ''' Shared by every instance of the form; OpenFile sets both fields and CloseFile closes them
    ''' around each WriteLog call, so they only hold an open log file during a write.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    ''' <summary>
    ''' Does the database work for both close paths; it is disposed when the form closes.
    ''' </summary>
    Dim objEndOfDay As New RenroRia.clsEndOfDay
    ''' <summary>
    ''' Passed to each objEndOfDay and objConfiguration call; when a call returns False, the
    ''' wrappers below use this text as the exception message.
    ''' </summary>
    Dim strErrMsg As String = ""
    Dim strCloseType As String
    Dim intLoop As Integer
    Dim [step] As Integer = 1
    ''' <summary>
    ''' Form-level scratch value reused by DeleteInvoiceFile and DeleteLogFiles while they parse
    ''' each file name.
    ''' </summary>
    Dim strFileName As String = ""

    Private tmrDelay As New System.Windows.Forms.Timer

    ''' <summary>
    ''' Selects the close path in Invoice_Shown and the help topic in btnHelp_ItemClick: exactly
    ''' "CloseCurrentMonthBusiness" means month end, and any other value, including Nothing, means
    ''' day end.
    ''' </summary>
    Public Property CloseType() As String
        Get
            CloseType = strCloseType
        End Get

        Set(ByVal Value As String)
            strCloseType = Value
        End Set
    End Property

    Private Sub CloseCurrentMonthBusiness_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Runs on every close, including the Esc key and the No answer in Invoice_Shown.
            If Not objEndOfDay Is Nothing Then objEndOfDay.Dispose()

        Catch ex As Exception
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub CloseCurrentMonthBusiness_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Key codes 27 (Escape) and 112 (F1) only act when shortcut keys are enabled, matching
            ' the caption prefixes added in the Load handler.
            If objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = 27 Then btnClose.PerformClick()
                If e.KeyCode = 112 Then btnHelp.PerformClick()

            End If
        Catch ex As Exception
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub CloseCurrentMonthBusiness_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Prefixes the captions once per load so the shortcut keys handled in KeyDown are
            ' shown on the buttons.
            If objConfiguration.ShowShortCutKey = True Then
                btnClose.Caption = "Esc - " & btnClose.Caption
                btnHelp.Caption = "F1 - " & btnHelp.Caption

            End If
        Catch ex As Exception
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' All closing work runs here, on the UI thread, once the form is first displayed. DoEvents
    ''' calls between steps let the labels repaint while the long calls block.
    ''' </summary>
    Private Sub Invoice_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Dim aryCurrentBusiness As New ArrayList
        Dim intLine As Integer
        Dim dtBackupDate As Date
        Dim objFile As FileInfo

        Try
            Dim dir As DirectoryInfo
            Dim dirs() As DirectoryInfo

            ' The progress bar is hidden on both paths; only BackupFiles writes text to it.
            ProgressBarControl1.Hide()
            If strCloseType = "CloseCurrentMonthBusiness" Then
                ' These captions are only shown to the user. The actual purge is the single
                ' DeleteData call plus the folder deletions after the loop.
                aryCurrentBusiness.Add("Purging - Delivery Documents")
                aryCurrentBusiness.Add("Purging - Bulk Plant Meter Readings")
                aryCurrentBusiness.Add("Purging - Bulk Plant Tank Gauges")
                aryCurrentBusiness.Add("Purging - Daily Inspections")
                aryCurrentBusiness.Add("Purging - Product Transfers")
                aryCurrentBusiness.Add("Purging - Bills of Lading")
                aryCurrentBusiness.Add("Purging - LP Daily Inspections")
                aryCurrentBusiness.Add("Purging - Lp Monthly Inspections")
                aryCurrentBusiness.Add("Purging - Payment Discount Allowed")
                aryCurrentBusiness.Add("Purging - Paid On Account File")
                aryCurrentBusiness.Add("Purging - Sales Detail File")
                aryCurrentBusiness.Add("Purging - Sales Discount File")
                aryCurrentBusiness.Add("Purging - Sales Tax File")
                aryCurrentBusiness.Add("Purging - Meter Record File")
                aryCurrentBusiness.Add("Purging - Reprint Documents")

                ' Answering No closes the form and skips every step below. The form is still
                ' shown, because this runs from the Shown event.
                If MessageBox.Show("This process will reset the beginning of month balances and should only be used if you are ready to start a new month's business." & Chr(13) & Chr(10) & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = vbNo Then
                    Me.Close()
                Else
                    System.Windows.Forms.Application.DoEvents()
                    Me.Cursor = Cursors.WaitCursor
                    lblCloseMessage.Text = "Processing Month End Closing..."
                    ' Each caption is followed by a 3-second pause, so the 15 entries take about
                    ' 45 seconds before any data is deleted.
                    For intLine = 0 To aryCurrentBusiness.Count - 1
                        lblCloseList.Text += aryCurrentBusiness(intLine) & Chr(13) + Chr(10)
                        FakeSleep(3)
                        System.Windows.Forms.Application.DoEvents()
                    Next intLine
                    ' Database purge for the current driver; DeleteData catches and reports its
                    ' own failure, so the file clean-up below still runs.
                    DeleteData()
                    ' Each folder holds documents whose names end in a date; DeleteInvoiceFile
                    ' removes those dated more than 1095 days ago and skips folders that do not
                    ' exist.
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\Invoice\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\BOL\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\Transfers\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\DelDoc\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\VehInspection\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\Payment\")

                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\LPCheck\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\HosePipeCheck\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\Invoice\Void\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\Transfers\Void\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\DelDoc\Void\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\Payment\Void\")
                    DeleteInvoiceFile(System.Windows.Forms.Application.StartupPath & "\SalesJournal\")
                    ' Log folders use a different name pattern and a 90-day limit, so they go
                    ' through DeleteLogFiles instead.
                    DeleteLogFiles(System.Windows.Forms.Application.StartupPath & "\Meterlogs\")
                    DeleteLogFiles(System.Windows.Forms.Application.StartupPath & "\SendReceivelogs\")

                    ' The save folder is created first so the MoveTo calls below have a target.
                    If Not System.IO.Directory.Exists(objConfiguration.alnovik_resend_save) Then
                        System.IO.Directory.CreateDirectory(objConfiguration.alnovik_resend_save)
                    End If

                    dir = New DirectoryInfo(objConfiguration.alnovik_resend)
                    ' Files in alnovik_resend whose creation time is more than 30 days before now
                    ' are moved to alnovik_resend_save. For example, if the close runs on the
                    ' 31st, a file created on the 1st or earlier moves.
                    dtBackupDate = DateAdd(DateInterval.Day, -30, Date.Now)

                    For Each objFile In dir.GetFiles("*.*")
                        If objFile.CreationTime < dtBackupDate Then
                            Try
                                ' MoveTo throws when the target name already exists; this catch
                                ' swallows that and any other failure, so the file stays where it
                                ' is and the loop goes on.
                                objFile.MoveTo(Path.Combine(objConfiguration.alnovik_resend_save, Trim(objFile.Name)))
                            Catch exfile As Exception

                            End Try
                        End If
                    Next
                    lblCloseList.Text += "Process is complete."


                    Me.Cursor = Cursors.Default
                End If
            Else
                ' Any CloseType other than the month value takes the day path.
                Me.Text = "Close Current Day Business"
                ProgressBarControl1.Hide()
                If MessageBox.Show("This process will reset the beginning day balances and should only be used if you are ready to start a new day's business." & Chr(13) & Chr(10) & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = vbNo Then
                    Me.Close()

                Else

                    Me.Cursor = Cursors.WaitCursor

                    System.Windows.Forms.Application.DoEvents()
                    lblCloseMessage.Text = "Processing Current Day Business..."
                    ' ETLogs is also cleared here because WriteLog names its files
                    ' "ETLogs-<date>.log", which fits the date pattern DeleteLogFiles expects.
                    DeleteLogFiles(System.Windows.Forms.Application.StartupPath & "\Meterlogs\")
                    DeleteLogFiles(System.Windows.Forms.Application.StartupPath & "\SendReceivelogs\")

                    DeleteLogFiles(System.Windows.Forms.Application.StartupPath & "\ETLogs\")
                    System.Windows.Forms.Application.DoEvents()

                    lblCloseList.Text += "Updating tank wagon inventory....." & Chr(13) & Chr(10)
                    ' Each of these wrappers catches its own failure, so a failed update still
                    ' lets the next step run after its pause.
                    UpdateClosingInventory()
                    FakeSleep(5)
                    System.Windows.Forms.Application.DoEvents()

                    lblCloseList.Text += "Re-setting begin day/end day flags....." & Chr(13) & Chr(10)
                    System.Windows.Forms.Application.DoEvents()
                    UpdateBeginEndDayFlags()
                    ' The in-memory flags are set even when UpdateBeginEndDayFlags failed, because
                    ' that wrapper only shows a message and does not throw.
                    objConfiguration.EndDay = "T"
                    objConfiguration.BeginDay = "F"
                    FakeSleep(5)

                    lblCloseList.Text += "Re-setting truck inspection flag....." & Chr(13) & Chr(10)
                    System.Windows.Forms.Application.DoEvents()
                    UpdateInspectionFlag()
                    FakeSleep(5)

                    lblCloseList.Text += "Clearing selected route table....." & Chr(13) & Chr(10)
                    System.Windows.Forms.Application.DoEvents()
                    DeleteRouteData()
                    FakeSleep(5)

                    lblCloseList.Text += "Backing up database....." & Chr(13) & Chr(10)
                    System.Windows.Forms.Application.DoEvents()

                    dir = New DirectoryInfo(System.Windows.Forms.Application.StartupPath)
                    dirs = dir.GetDirectories()
                    dir = Nothing
                    dirs = Nothing

                    ' BackupFiles must run before BackupDB; BackupDB moves LastBackupDate forward,
                    ' which changes the interval test BackupFiles makes.
                    BackupFiles()

                    BackupDB()


                    Dim strDrive As String = ""
                    ' CheckDrives is given strDrive; a non-blank value after the call is trimmed
                    ' and used as a plain prefix for the file names. It therefore has to end with
                    ' a path separator.
                    CheckDrives(strDrive)
                    If Not (strDrive Is Nothing) And Trim(strDrive) <> "" Then
                        Try
                            ' Copies the database file from the startup folder and the zip from
                            ' BackupFiles, overwriting existing copies. If BackupFiles skipped
                            ' this run, the zip copied is the one left by an earlier run. Copy
                            ' errors are ignored.
                            File.Copy(System.Windows.Forms.Application.StartupPath & "\" & objConfiguration.DatabaseName & "", Trim(strDrive) & objConfiguration.DatabaseName & "", True)
                            File.Copy(System.Windows.Forms.Application.StartupPath & "\BackFiles.zip", Trim(strDrive) & "BackFiles.zip", True)

                        Catch ex As Exception

                        End Try
                    End If

                    System.Windows.Forms.Application.DoEvents()

                    lblCloseList.Text += "Process is complete."
                    ProgressBarControl1.Hide()

                    Me.Cursor = Cursors.Default
                End If
            End If
        Catch ex As Exception
            ' Only errors thrown directly in this handler reach here; the step wrappers catch
            ' their own.
            MessageBox.Show("There was an error loading the screen..", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Returns the whole days from the given date to now. For example, a date 10 days and 3 hours
    ''' ago gives 10, and a future date gives a negative number. If the text cannot be converted by
    ''' CDate, the error is logged and the function returns the default 0, so callers keep the file.
    ''' </summary>
    Private Function DetermineNumberofDays(ByVal dtStartDate As String) As Integer
        Dim dtSpDate As TimeSpan
        Dim intNumberDays As Integer
        Try
            dtSpDate = Now.Subtract(CDate(dtStartDate))
            intNumberDays = dtSpDate.Days
            Return intNumberDays

        Catch ex As Exception
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Function

    ''' <summary>
    ''' Busy-waits on the UI thread until more than intSleepSecs seconds have passed.
    ''' DateAndTime.Timer counts seconds since midnight and resets to 0 then, so the second test
    ''' ends the wait when midnight passes. For example, a start at 86399.5 followed by a reading of
    ''' 0.2 ends the wait at once.
    ''' </summary>
    Private Sub FakeSleep(ByVal intSleepSecs As Integer)
        Dim sngExitTime As Double = 0
        Try
            sngExitTime = DateAndTime.Timer
            While True
                If DateAndTime.Timer - sngExitTime > intSleepSecs Or DateAndTime.Timer < sngExitTime Then
                    Exit While
                End If
            End While
        Catch ex As Exception
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub DeleteData()
        Try
            ' A False result is turned into an exception so the same message and log path handle
            ' it; strErrMsg is not used in the thrown text here.
            If Not objEndOfDay.DeleteMonthEndData(objConfiguration.DriverID, strErrMsg) Then Throw New System.Exception(" An error has occurred deleting the route table data.")
        Catch ex As Exception
            MessageBox.Show("There was an error deleting data.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            ' The form closes whether or not the wait cursor is shown, and FormClosing disposes
            ' objEndOfDay.
            Me.Cursor = Cursors.WaitCursor
            Me.Close()
            Me.Cursor = Cursors.WaitCursor
        Catch ex As Exception
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub UpdateBeginEndDayFlags()
        Try
            ' Unlike the other wrappers, this one shows the returned error text itself and writes
            ' nothing to the log.
            If objEndOfDay.UpdateBeginEndDayFlags("End", strErrMsg) = False Then Throw New System.Exception(strErrMsg)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UpdateClosingInventory()
        Try
            If objEndOfDay.UpdateClosingInventory(objConfiguration.DriverID, strErrMsg) = False Then Throw New System.Exception(strErrMsg)
        Catch ex As Exception
            MessageBox.Show("There was an error updating Inventory.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub UpdateInspectionFlag()
        Try
            If objEndOfDay.UpdateInspectionFlag(strErrMsg) = False Then Throw New System.Exception(strErrMsg)
        Catch ex As Exception
            MessageBox.Show("There was an error updating inspection flag.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub DeleteRouteData()
        Try
            If objEndOfDay.DeleteRouteData(strErrMsg) = False Then Throw New System.Exception(strErrMsg)
        Catch ex As Exception
            MessageBox.Show("There was an error deleting route data.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' With a BackupInterval above 1, backs up only when more than that many days lie between
    ''' LastBackupDate and BillingDate. For example, with an interval of 7 and a last backup on the
    ''' 1st, a billing date of the 9th gives 8 and backs up, while the 8th gives 7 and skips. An
    ''' interval of 1 or less backs up every time.
    ''' </summary>
    Private Sub BackupDB()
        Try
            Dim doBackup As Boolean

            Select Case objConfiguration.BackupInterval
                Case Is > 1
                    If DateDiff(DateInterval.Day, objConfiguration.LastBackupDate, objConfiguration.BillingDate) > objConfiguration.BackupInterval Then
                        doBackup = True
                    Else
                        doBackup = False
                    End If
                Case Else
                    doBackup = True
            End Select

            If Not doBackup Then Exit Sub

            If Not objConfiguration.Backupfile(System.Windows.Forms.Application.StartupPath, strErrMsg) Then Throw New System.Exception(strErrMsg)
            ' The stored date is updated first; the in-memory LastBackupDate is then set to
            ' BillingDate so any later interval test in this session sees the new backup.
            If Not objConfiguration.UpdateLastBackupDate(strErrMsg) Then Throw New System.Exception("The last backup date did not update.")
            objConfiguration.LastBackupDate = objConfiguration.BillingDate
        Catch ex As Exception
            MessageBox.Show("There was an error taking backup.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same interval test as BackupDB. It rebuilds BackFiles.zip in the startup folder
    ''' from the files directly inside each top-level subfolder, except the excluded names.
    ''' Subfolders of those folders and files in the startup folder itself are not added.
    ''' </summary>
    Private Sub BackupFiles()
        Dim doBackup As Boolean
        Dim intLoop As Integer
        Dim intFile As Integer
        Dim dir As DirectoryInfo
        Dim dirs() As DirectoryInfo
        Dim files() As FileInfo
        Dim dirToCopy As DirectoryInfo
        Dim fileToCopy() As FileInfo
        Dim dirFolderToDelete As DirectoryInfo
        Dim filetoDelete() As FileInfo

        Try
            Select Case objConfiguration.BackupInterval
                Case Is > 1
                    If DateDiff(DateInterval.Day, objConfiguration.LastBackupDate, objConfiguration.BillingDate) > objConfiguration.BackupInterval Then
                        doBackup = True
                    Else
                        doBackup = False
                    End If
                Case Else
                    doBackup = True
            End Select

            If Not doBackup Then
                Exit Sub
            End If

            Dim strStartupPath As String = ""
            Dim intPathCounter As Integer = 1
            ' Cleared before zipping; if it becomes set while files are written, the loop stops
            ' and the zip is closed with the files written so far.
            objConfiguration.boolCancelBackup = False

            ' The old zip has to be gone before CreateZip, since a new zip is written to the same
            ' name.
            If File.Exists(Application.StartupPath & "\BackFiles.zip") Then
                File.Delete(Application.StartupPath & "\BackFiles.zip")
            End If
            ' Rechecks the old zip up to 18 times, a second apart; if it still exists, the
            ' backup is abandoned and no new zip is made.
            While File.Exists(Application.StartupPath & "\BackFiles.zip")
                If intPathCounter > 18 Then
                    MessageBox.Show("The zip file delete has timed out. " & vbCrLf & _
                                    "Please contact Energy Trac support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                intPathCounter += 1
                System.Threading.Thread.Sleep(1000)
            End While
            Try
                ' If the zip cannot be created, the backup stops here and nothing has been copied
                ' to resend yet.
                objConfiguration.CreateZip(Application.StartupPath & "\BackFiles.zip")
            Catch ex As Exception
                MessageBox.Show("An error occurred creating the file backup zip. " & ex.Message & vbCrLf & _
                                " Please contact Energy Trac support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                Exit Sub
            End Try

            Try
                ' alnovik_resend is joined directly to file names below, so it has to end with a
                ' path separator.
                If Directory.Exists(objConfiguration.alnovik_resend) Then
                    ' The copy of alnovik_resend is made into a "resend" subfolder of the startup
                    ' folder, which is not in the exclusion list, so the zip loop below adds those
                    ' files as "resend\<name>".
                    If Not Directory.Exists(Application.StartupPath & "\resend") Then
                        Directory.CreateDirectory((Application.StartupPath & "\resend"))
                    Else
                        ' A resend folder left by an earlier run is first returned to
                        ' alnovik_resend, overwriting same-named files, and emptied, so the copy
                        ' below meets no existing names.
                        dirToCopy = New DirectoryInfo((Application.StartupPath & "\resend"))

                        fileToCopy = dirToCopy.GetFiles("*.*")
                        For intFile = 0 To fileToCopy.Length - 1
                            File.Copy(fileToCopy(intFile).FullName, objConfiguration.alnovik_resend & Trim(fileToCopy(intFile).Name), True)
                            File.Delete(fileToCopy(intFile).FullName)
                        Next
                        dirToCopy = Nothing
                        fileToCopy = Nothing
                    End If

                    dirToCopy = New DirectoryInfo(objConfiguration.alnovik_resend)
                    fileToCopy = dirToCopy.GetFiles("*.*")
                    For intFile = 0 To fileToCopy.Length - 1
                        ' No overwrite flag here, so a name already present in resend would throw
                        ' and end the backup through the catch below.
                        File.Copy(fileToCopy(intFile).FullName, Application.StartupPath & "\resend\" & fileToCopy(intFile).Name)
                    Next
                End If

                dir = New DirectoryInfo(Application.StartupPath)
                dirs = dir.GetDirectories()
                ProgressBarControl1.Text = "Backing up files....."
                ProgressBarControl1.Refresh()
                For intLoop = 0 To dirs.Length - 1
                    ' Folders named here are skipped by exact, case-sensitive name comparison;
                    ' every other top-level subfolder is zipped, including resend.
                    If dirs(intLoop).Name <> "Common" And dirs(intLoop).Name <> "HelpFiles" And dirs(intLoop).Name <> "LCR" And dirs(intLoop).Name <> "MidcomMatrix" And dirs(intLoop).Name <> "SQL" And dirs(intLoop).Name <> "Meterlogs" And dirs(intLoop).Name <> "SendReceivelogs" Then
                        files = dirs(intLoop).GetFiles()
                        For intFile = 0 To files.Length - 1
                            objConfiguration.WriteFileToZip(Trim(dirs(intLoop).Name) & "\" & Trim(files(intFile).Name), Application.StartupPath)
                            If objConfiguration.boolCancelBackup Then Exit For
                        Next
                        ' The inner Exit For only leaves the file loop, so the flag is checked
                        ' again to leave the folder loop too.
                        If objConfiguration.boolCancelBackup Then Exit For
                    End If
                Next
                ' The zip is closed both after the loop and after a cancel, so files already
                ' written are kept.
                objConfiguration.CloseZip()

                ' The temporary resend copy is removed after zipping; the files in alnovik_resend
                ' themselves are untouched.
                If Directory.Exists(Application.StartupPath & "\resend\") Then
                    dirFolderToDelete = New DirectoryInfo(Application.StartupPath & "\resend\")
                    filetoDelete = dirFolderToDelete.GetFiles("*.*")
                    For intFile = 0 To filetoDelete.Length - 1
                        File.Delete(Application.StartupPath & "\resend\" & filetoDelete(intFile).Name)
                    Next
                    Directory.Delete(Application.StartupPath & "\resend\")
                End If

            Catch ex As Exception
                Try
                    ' Closes a partly written zip before reporting; a second failure while closing
                    ' is ignored so the report still appears.
                    objConfiguration.CloseZip()
                Catch exZip As Exception

                End Try
                MessageBox.Show("An error occurred updating the file backup zip. " & ex.Message & vbCrLf & _
                                " Please contact Energy Trac support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

                Exit Sub
            End Try
        Catch ex As Exception
            MessageBox.Show("An error occurred updating the file backup zip. " & ex.Message & vbCrLf & _
                            " Please contact Energy Trac support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick

        Try
            If strCloseType = "CloseCurrentMonthBusiness" Then
                ' Picks the help topic from the same CloseType test that Invoice_Shown uses.
                System.Windows.Forms.Help.ShowHelp(Me, System.Windows.Forms.Application.StartupPath & "\HelpFiles\ETHelp.chm", "etclsmnth.htm")
            Else
                System.Windows.Forms.Help.ShowHelp(Me, System.Windows.Forms.Application.StartupPath & "\HelpFiles\ETHelp.chm", "etclsday.htm")
            End If
        Catch ex As Exception
            WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' File names are expected to end in a space-separated date using "~" for "/". For example,
    ''' "INV 01~15~2020.pdf" loses ".pdf", its last word "01~15~2020" becomes "01/15/2020", and the
    ''' file is deleted if that date is more than 1095 days ago. strPath must end with a separator
    ''' because it is joined directly to the name.
    ''' </summary>
    Private Sub DeleteInvoiceFile(ByVal strPath As String)
        Dim dir As DirectoryInfo
        Dim files() As FileInfo
        Dim file As FileInfo
        Dim strSeparator() As String
        Dim strFileDate As String
        If Not Directory.Exists(strPath) Then
        Else
            dir = New DirectoryInfo(strPath)
            files = dir.GetFiles()
            ' The try encloses the whole loop, so a failed delete stops the remaining files in
            ' this folder from being checked.
            Try
                For Each file In files
                    strFileName = file.Name
                    ' The extension test is case-sensitive, so a ".PDF" file keeps its suffix, its
                    ' last word does not convert to a date, DetermineNumberofDays returns 0, and
                    ' the file stays.
                    If file.Extension = ".pdf" Then
                        strFileName = Replace(strFileName, ".pdf", "", , , CompareMethod.Text)
                    End If
                    If file.Extension = ".prn" Then
                        strFileName = Replace(strFileName, ".prn", "", , , CompareMethod.Text)
                    End If
                    ' A name without spaces gives a single word, so the whole name is treated as
                    ' the date.
                    strSeparator = strFileName.Split(CChar(" "))
                    strFileDate = strSeparator(UBound(strSeparator))
                    strFileDate = Replace(strFileDate, "~", "/", , , CompareMethod.Text)
                    If DetermineNumberofDays(strFileDate) > 1095 Then
                        System.IO.File.Delete(strPath & file.Name)
                    End If
                Next
            Catch ex As Exception
                WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Log names are expected to end in "-" followed by a date using "_" for "/". For example,
    ''' "ETLogs-1_5_2024.log" gives "1/5/2024", and the file is deleted if that date is more than 90
    ''' days ago. strPath must end with a separator because it is joined directly to the name.
    ''' </summary>
    Private Sub DeleteLogFiles(ByVal strPath As String)
        Dim dir As DirectoryInfo
        Dim files() As FileInfo
        Dim file As FileInfo
        Dim strSeparator() As String
        Dim strFileDate As String
        If Not Directory.Exists(strPath) Then
        Else
            dir = New DirectoryInfo(strPath)
            files = dir.GetFiles()
            Try
                For Each file In files
                    strFileName = file.Name
                    If file.Extension = ".log" Then
                        strFileName = Replace(strFileName, ".log", "", , , CompareMethod.Text)
                    End If
                    strSeparator = strFileName.Split(CChar("-"))
                    strFileDate = strSeparator(UBound(strSeparator))
                    strFileDate = Replace(strFileDate, "_", "/", , , CompareMethod.Text)
                    If DetermineNumberofDays(strFileDate) > 90 Then
                        System.IO.File.Delete(strPath & file.Name)
                    End If
                Next
            Catch ex As Exception
                WriteLog("Close the Day/Month Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
        End If

    End Sub
#Region "Create a log for any errors that occur"
    ''' <summary>
    ''' Opens or creates today's log file, named from the short date with "/" replaced by "_". That
    ''' form is the one DeleteLogFiles parses back when the short date uses slashes.
    ''' </summary>
    Public Sub OpenFile()
        Dim strFilePath As String
        Try
            If Not System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            strFilePath = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(strFilePath) = True Then
                fileStream = New FileStream(strFilePath, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFilePath, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Opens, writes and closes the file on every call, so nothing stays open between log entries.
    ''' If OpenFile failed, the write here throws and a second message is shown.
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
    ''' Closes the writer before the stream it wraps.
    ''' </summary>
    Public Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region
#Region "Extract line number from exception object"
    ''' <summary>
    ''' Uses the last frame of the exception's stack trace, which is the method that caught it, and
    ''' returns that frame's line number as text. GetFileLineNumber gives 0 when no debug symbols
    ''' are present. Any error here, such as an empty trace, returns the fixed message instead.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try

            Dim intLineNumber As Integer
            Dim st As New StackTrace(ex1, True)
            Dim sf As StackFrame = st.GetFrame(st.FrameCount - 1)
            intLineNumber = sf.GetFileLineNumber()
            Return Convert.ToString(intLineNumber)
        Catch exc As Exception
            Return "Line Number not found."
        End Try
    End Function

#End Region

End Class
