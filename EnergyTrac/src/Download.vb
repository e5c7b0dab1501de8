Imports System.Net
Imports System.IO
Imports System.Security.Permissions
''' <summary>
''' Download window: it fetches an installer over HTTP into the application folder, shows progress,
''' and logs failures to a dated file under ETLogs.
''' </summary>
Public Class Download
    Inherits _Base

    ''' <summary>
    ''' The shared log stream and writer stay open only during a single WriteLog call, between
    ''' OpenFile and CloseFile.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    Private strErrMsg As String

    ''' <summary>
    ''' Copies the response body to localFilename in 1 KB reads. It returns the bytes written, which
    ''' is 0 after any exception. If the user cancels, it returns the partial count.
    ''' </summary>
    Public Function DownloadFileHttp(ByVal remoteFilename As String, ByVal localFilename As String) As Integer
        'function that returns file size as integer or 0 if problems with download  
        Dim bytesProcessed As Integer = 0
        Dim remoteStream As Stream = Nothing
        Dim localStream As Stream = Nothing
        Dim response As WebResponse = Nothing
        Dim count As Integer
        ' This local Integer precomp hides the Decimal field of the same name, so the field is
        ' never touched here. It holds the next whole percentage at which the bar should step.
        Dim precomp As Integer = 1
        Try
            Dim request As WebRequest = WebRequest.Create(remoteFilename)
            If request IsNot Nothing Then
                response = request.GetResponse()
                If response IsNot Nothing Then
                    ' Retrieve the response stream.
                    remoteStream = response.GetResponseStream()

                    ' Create the local file.
                    localStream = File.Create(localFilename)

                    ' Allocate a 1k buffer.
                    Dim buffer As Byte() = New Byte(1023) {}

                    ' Total size reported by the server.
                    Dim totalBytes As Long = response.ContentLength
                    ' ContentLength is -1 when the server sends no length. A fixed total is then
                    ' used so the division stays positive, and the shown percentage is only
                    ' approximate.
                    If totalBytes <= 0 Then totalBytes = 42160128

                    ' Simple do/while loop to read from stream until no bytes are returned.
                    Do
                        ' Read data (up to 1k) from the stream.
                        count = remoteStream.Read(buffer, 0, buffer.Length)

                        ' Write the data to the local file.
                        localStream.Write(buffer, 0, count)

                        ' Increment total bytes processed.
                        bytesProcessed = bytesProcessed + count

                        ' Calculate the total percentage complete.
                        Dim ipercentage As Integer = CInt(bytesProcessed / totalBytes * 100) 'Convert to integer

                        ' Pumping messages inside the loop keeps the window responsive. It also
                        ' lets a btnSetup click run and set bol mid-download.
                        Application.DoEvents()

                        ' The bar steps only when the rounded percentage equals precomp exactly.
                        ' For example, with a 102400-byte file, the first 1024-byte read gives 1,
                        ' which equals precomp 1, so the bar steps and precomp becomes 2.
                        If ipercentage = precomp Then
                            ProgressBarControl1.PerformStep()
                            ProgressBarControl1.Update()
                            precomp = precomp + 1
                            Application.DoEvents()
                        End If

                        ' bol is set by btnSetup_Click. Exiting here still runs Finally, so the
                        ' streams are closed and a partial file is left.
                        If bol = True Then
                            Me.Close()
                            Exit Do
                        End If

                        ' The title is not updated at 100 or above, so the last shown text stays
                        ' below 100%.
                        If ipercentage < 100 Then
                            Me.Text = "Downloading " & ipercentage & "% Completed"
                        End If
                        Application.DoEvents()

                        ' Continue until the remote reader returns no more data (0 bytes read).
                    Loop While (count > 0)

                End If
            End If

        Catch ex As Exception
            ' Load reads a 0 return as "file not available", so any failure ends up there.
            bytesProcessed = 0
            WriteLog("Download: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Closing in Finally releases the connection and the file handle on success, cancel
            ' and failure alike.
            If response IsNot Nothing Then response.Close()
            If remoteStream IsNot Nothing Then remoteStream.Close()
            If localStream IsNot Nothing Then localStream.Close()
        End Try
        DownloadFileHttp = bytesProcessed
    End Function
    Dim precomp As Decimal
    Dim bol As Boolean = False
    ''' <summary>
    ''' This handler runs on Shown, not Load, so the window is visible before the blocking download
    ''' starts. The whole transfer runs on the UI thread.
    ''' </summary>
    Private Sub Download_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ProgressBarControl1.Properties.Minimum = 1
        ProgressBarControl1.Properties.Maximum = ProgressBarControl1.Properties.Minimum = 1
        ' The range is 1 to 100 with a step of 1, which matches one PerformStep per percent.
        ProgressBarControl1.Properties.Maximum = 100
        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Show()
        ProgressBarControl1.Properties.Step = 1
        Try
            ' File.Create overwrites any existing EZCommand.msi in the startup folder.
            Dim value As Integer = DownloadFileHttp("https://downloads.example/images/releases/EZCommand.msi", Application.StartupPath & "\" & "EZCommand" & ".msi")
            ' A result of 0 covers both an exception and an empty body.
            If value = 0 Then
                MessageBox.Show("File is not available to download", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("Problem during downloading the EZCommand.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            WriteLog("Download: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Setting downloadNotcompleted tells the rest of the program that the install file may be
    ''' partial. bol stops the read loop at its next check.
    ''' </summary>
    Private Sub btnSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetup.Click
        Startup.objConfiguration.downloadNotcompleted = True
        bol = True
        Try
            Me.Close()
        Catch ex As Exception
            WriteLog("Download: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Public Sub OpenFile()
        Try
            Dim mypath As String
            If Not Directory.Exists(Application.StartupPath & "\ETLogs") Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' Slashes in the short date are replaced with underscores so the date can appear in a
            ' file name, which gives one log file per day.
            mypath = Application.StartupPath & "\ETLogs\" & "ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If System.IO.File.Exists(mypath) Then
                fileStream = New FileStream(mypath, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(mypath, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Every entry opens, writes a timestamped line plus a separator line, and closes the file
    ''' again.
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
    ''' If OpenFile failed, streamWriter may be Nothing. The resulting exception is caught here and
    ''' shown as the same message.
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
    ''' This method reads the last frame of the exception's trace and returns its file line number.
    ''' GetFileLineNumber gives 0 when no debug symbols are available. An empty trace makes GetFrame
    ''' return Nothing, and the fallback text is returned instead.
    ''' </summary>
    Function FindLineNumber(ByVal ex1 As System.Exception) As String
        Try
            Dim StackTrace = New System.Diagnostics.StackTrace(ex1, True)
            Dim stackFrame As System.Diagnostics.StackFrame = StackTrace.GetFrame(StackTrace.FrameCount - 1)
            Dim Line As Integer = stackFrame.GetFileLineNumber()
            Return Convert.ToString(Line)
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function

End Class
