' Form that clears Energy Trac working data on request: after a Yes confirmation it deletes
' generated .pdf and .prn files and queued files from fixed folders, runs a SQL script against the
' local database, or both. The load handler reads the OS name into two flags, and the click
' handler uses them to choose which set of install folders to clean. DeletePRNFiles removes files
' by extension and also cleans a Void subfolder, while DeleteOldFiles removes every file in a
' folder. Errors go to a per-day log through WriteLog, which opens, writes and closes the shared
' stream on each call and tags entries with FindLineNumber's result.
Imports System.Management
Imports System.Net.Mail
Imports System.IO
Imports System.Text.RegularExpressions

Public Class ClearET

    ''' <summary>
    ''' Shared by every instance of the form; OpenFile sets this and the writer below, and CloseFile
    ''' releases both, so they are only valid between those two calls inside WriteLog.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    ''' <summary>
    ''' Set at most one of these two in ClearET_Load; if neither is set, the click handler skips all
    ''' file cleanup.
    ''' </summary>
    Dim blnwidow7 As Boolean
    Dim blnwindowxp As Boolean

    ''' <summary>
    ''' The folder is read before the Try, so an error listing it reaches the caller's handler,
    ''' while an error during deletion stops the rest of this folder and is logged here.
    ''' </summary>
    Private Sub DeletePRNFiles(ByVal folderspec)
        Dim dir As New System.IO.DirectoryInfo(folderspec)
        Dim files() As System.IO.FileInfo = dir.GetFiles()
        Try
            Dim i As Integer
            ' UBound of an empty array is -1, so an empty folder runs no iterations.
            For i = 0 To UBound(files)
                ' Extension is compared case-sensitively, so only lower-case .pdf and .prn files
                ' are removed; all other files are kept.
                If files(i).Extension = ".pdf" Then
                    files(i).Delete()
                ElseIf files(i).Extension = ".prn" Then
                    files(i).Delete()
                Else
                End If
            Next
            ' The Void path is built by plain concatenation, so folderspec must end in a
            ' backslash; every caller passes one.
            If System.IO.Directory.Exists(folderspec & "Void\") Then
                Dim di As System.IO.DirectoryInfo
                di = New System.IO.DirectoryInfo(folderspec & "Void\")
                files = di.GetFiles()
                Dim a As Integer
                For a = 0 To UBound(files)
                    If files(a).Extension = ".pdf" Then
                        files(a).Delete()
                    ElseIf files(a).Extension = ".prn" Then
                        files(a).Delete()
                    End If
                Next
            End If
        Catch ex As Exception
            WriteLog("Clear ET: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every file in the folder regardless of type, using the late-bound
    ''' Scripting.FileSystemObject; subfolders are left in place.
    ''' </summary>
    Sub DeleteOldFiles(ByVal folderspec)
        Try
            Dim fso, f, fc, fi
            fso = CreateObject("Scripting.FileSystemObject")
            f = fso.GetFolder(folderspec)
            fc = f.Files
            For Each fi In fc
                ' The True argument forces deletion of read-only files as well.
                fso.DeleteFile(f.Path & "\" & fi.Name, True)
            Next
        Catch ex As Exception
            WriteLog("Clear ET: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Runs file cleanup and then the database script, each only when its checkbox is ticked.
    ''' Choosing No at the prompt closes the form without changes.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Try
            Dim sqlCmd1 As SqlClient.SqlCommand = New SqlClient.SqlCommand
            Dim Statement As Integer
            ' The SQL script is expected next to the executable and is read only when database
            ' history is selected.
            Dim filePath As String = My.Application.Info.DirectoryPath + "\ClearHistTables.sql"
            ' With neither option ticked the click does nothing and the form stays open.
            If (chkTransFiles.Checked = False) And (chkDbHistory.Checked = False) Then Exit Sub
            If MessageBox.Show("You have chosen the process to Clear Energy Trac tables , do you want to continue?", "Clear ET", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then

                ' Local named instance with Windows authentication; the connection is opened even
                ' when only file cleanup is chosen.
                Dim strConn As String = "Data Source=(local)\EnergyTrac;Database=ET2000TS;Integrated Security=SSPI;"

                ' Using closes the connection even when a step below throws into the outer Catch.
                Using sqlConn As New SqlClient.SqlConnection(strConn)
                sqlConn.Open()
                sqlCmd1.Connection = sqlConn
                If chkTransFiles.Checked = False Then
                Else

                    ' XP installs are cleaned only under Program Files, with each folder skipped
                    ' if it is absent.
                    If blnwindowxp = True Then
                        If (System.IO.Directory.Exists("c:\alnovik\resend\")) Then
                            DeleteOldFiles("c:\alnovik\resend\")
                        Else

                        End If
                        If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\BOL\")) Then
                            DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\BOL\")
                        Else
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\DelDoc\")) Then
                            DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\DelDoc\")
                        Else
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\Invoice\")) Then
                            DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\Invoice\")
                        Else
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\Payment\")) Then
                            DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\Payment\")
                        Else
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\SalesJournal\")) Then
                            DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\SalesJournal\")
                        Else
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\Transfers\")) Then
                            DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\Transfers\")
                        Else
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\VehInspection\")) Then
                            DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\VehInspection\")
                        Else
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\HosePipeCheck\")) Then
                            DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\HosePipeCheck\")
                        Else
                        End If
                    ElseIf (blnwidow7 = True) Then
                        ' The queued files are cleared the same way on both OS branches.
                        If (System.IO.Directory.Exists("c:\alnovik\resend\")) Then
                            DeleteOldFiles("c:\alnovik\resend\")
                        Else

                        End If
                        ' On the Windows 7 branch each folder is tried under Program Files (x86)
                        ' first and under Program Files only when the first is absent, so at most
                        ' one copy per folder is cleaned.
                        If (System.IO.Directory.Exists("C:\Program Files (x86)\braneTra\Energy Trac\BOL\")) Then
                            DeletePRNFiles("C:\Program Files (x86)\braneTra\Energy Trac\BOL\")
                        Else
                            If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\BOL\")) Then
                                DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\BOL\")
                            Else
                            End If
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files (x86)\braneTra\Energy Trac\DelDoc\")) Then
                            DeletePRNFiles("C:\Program Files (x86)\braneTra\Energy Trac\DelDoc\")
                        Else
                            If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\DelDoc\")) Then
                                DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\DelDoc\")
                            Else
                            End If
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files (x86)\braneTra\Energy Trac\Invoice\")) Then
                            DeletePRNFiles("C:\Program Files (x86)\braneTra\Energy Trac\Invoice\")
                        Else
                            If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\Invoice\")) Then
                                DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\Invoice\")
                            Else
                            End If
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files (x86)\braneTra\Energy Trac\Payment")) Then
                            DeletePRNFiles("C:\Program Files (x86)\braneTra\Energy Trac\Payment\")
                        Else
                            If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\Payment\")) Then
                                DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\Payment\")
                            Else
                            End If
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files (x86)\braneTra\Energy Trac\SalesJournal\")) Then
                            DeletePRNFiles("C:\Program Files (x86)\braneTra\Energy Trac\SalesJournal\")
                        Else
                            If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\SalesJournal\")) Then
                                DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\SalesJournal\")
                            Else
                            End If
                        End If

                        If (System.IO.Directory.Exists("C:\Program Files (x86)\braneTra\Energy Trac\Transfers\")) Then
                            DeletePRNFiles("C:\Program Files (x86)\braneTra\Energy Trac\Transfers\")
                        Else
                            If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\Transfers\")) Then
                                DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\Transfers\")
                            Else
                            End If
                        End If

                        If (System.IO.Directory.Exists("C:\Program Files (x86)\braneTra\Energy Trac\VehInspection\")) Then
                            DeletePRNFiles("C:\Program Files (x86)\braneTra\Energy Trac\VehInspection\")
                        Else
                            If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\VehInspection\")) Then
                                DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\VehInspection\")
                            Else
                            End If
                        End If
                        If (System.IO.Directory.Exists("C:\Program Files (x86)\braneTra\Energy Trac\HosePipeCheck\")) Then
                            DeletePRNFiles("C:\Program Files (x86)\braneTra\Energy Trac\HosePipeCheck\")
                        Else
                            If (System.IO.Directory.Exists("C:\Program Files\braneTra\Energy Trac\HosePipeCheck\")) Then
                                DeletePRNFiles("C:\Program Files\braneTra\Energy Trac\HosePipeCheck\")
                            Else
                            End If
                        End If

                    End If
                End If
                ' Statements run one at a time on the same connection without a transaction, so a
                ' failing statement jumps to the Catch and the earlier ones stay applied.
                If chkDbHistory.Checked = False Then
                Else
                    sqlCmd1.CommandType = CommandType.Text
                    Using sr As StreamReader = New StreamReader(filePath)
                    ' A line holding only GO becomes a statement break. The script must avoid
                    ' semicolons inside string literals.
                    sqlCmd1.CommandText = Regex.Replace(CStr(sr.ReadToEnd()), "^[ \t]*GO[ \t]*\r?$", ";", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    End Using
                    ' After replacement, a script of "DELETE A", "GO", "DELETE B" becomes "DELETE
                    ' A\n;\nDELETE B", which splits into two pieces, one per statement.
                    Dim cmdstring = sqlCmd1.CommandText
                    ' Any semicolon inside the script also splits here, not only the ones that
                    ' replaced GO lines.
                    Dim result() As String = cmdstring.Split(";"c)

                    For Statement = 0 To result.Length - 1 Step 1
                        sqlCmd1.CommandText = result.GetValue(Statement)
                        ' Pieces that are blank after trimming, such as the empty text after a
                        ' trailing separator, are skipped; non-blank pieces are sent untrimmed.
                        If result(Statement).Trim().Length > 0 Then sqlCmd1.ExecuteNonQuery()
                    Next

                End If
                End Using

                ' Reached only if every selected step finished without throwing; an exception
                ' shows its message and leaves the form open.
                MessageBox.Show("You have completed the process to Clear Energy Trac tables", "Clear ET", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Clear ET: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Sets the OS flag used by the click handler; the "7" test is checked first, so the XP test
    ''' applies only when the name has no 7 in it.
    ''' </summary>
    Private Sub ClearET_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If My.Computer.Info.OSFullName.Contains("7") Then
                blnwidow7 = True
            Else
                If My.Computer.Info.OSFullName.Contains("XP") Then
                    blnwindowxp = True
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Clear ET: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Public Sub OpenFile()
        Dim fileName As String
        Try

            ' Logs go to an ETLogs folder beside the executable, created on first use.
            If System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' One file per day: slashes in the short date become underscores, so a date shown as
            ' d/m/y produces ETLogs-d_m_y.log.
            fileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(fileName) Then
                ' An existing day's log is appended to, and a new one is created otherwise.
                fileStream = New FileStream(fileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(fileName, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Opens, writes and closes the log on every call, so each entry is flushed to disk at once and
    ''' the file is not held open between entries.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()

            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            ' A dashed line separates entries in the log.
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Closing the writer flushes its buffered text before the underlying stream is closed.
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
    ''' Returns the line number as text for log entries; GetFileLineNumber yields 0 when no debug
    ''' symbol information is available.
    ''' </summary>
    Function FindLineNumber(ByVal ex1 As System.Exception) As String
        Try
            ' The True argument asks the trace to capture file and line information for each
            ' frame.
            Dim st As New System.Diagnostics.StackTrace(ex1, True)
            Dim sf As System.Diagnostics.StackFrame
            Dim intLineNumber As Integer

            ' Get the last stack frame, which is the line where the error occured
            sf = st.GetFrame(st.FrameCount - 1)
            ' Any failure here, such as no frame being available, falls to the Catch and returns
            ' the fixed message instead.
            intLineNumber = sf.GetFileLineNumber()
            Return Convert.ToString(intLineNumber)
        Catch ex As Exception
            Return "Line Number not found."
        End Try

    End Function
End Class
