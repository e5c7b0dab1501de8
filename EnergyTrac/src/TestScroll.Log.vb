Imports System.IO

Partial Public Class TestScroll
    Inherits _Base

    ''' <summary>
    ''' Opens the day's log file and leaves the shared fileStream and streamWriter open for WriteLog
    ''' to write through and for CloseFile to close. It first creates the ETLogs folder under the
    ''' startup path if that folder is missing.
    ''' </summary>
    Sub OpenFile()
        Dim fileName As String
        Try
            If System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' There is one file per day. Only "/" in the culture's short date is replaced, so
            ' every entry made on the same day goes to the same file.
            fileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(fileName) Then
                fileStream = New FileStream(fileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(fileName, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub WriteLog(ByVal strComments As String)
        Try
            ' Each entry opens the file, writes a timestamped line and a separator line, then
            ' closes the file again.
            OpenFile()
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Sub CloseFile()
        Try
            ' The writer is closed first so that its buffered text is flushed into the stream
            ' before the stream closes.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim st As New StackTrace(ex1, True)
            ' The last frame of the exception's trace is the outermost one, which is the method
            ' that caught it. A frame without line information gives 0, and any error here returns
            ' the fallback text instead.
            Dim sf As StackFrame = st.GetFrame(st.FrameCount - 1)
            Return Convert.ToString(sf.GetFileLineNumber())
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function
End Class
