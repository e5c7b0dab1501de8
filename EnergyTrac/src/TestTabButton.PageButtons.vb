Imports RenroRia
Imports System.IO

Partial Public Class TestTabButton
    Inherits Global.Energy_Trac._Base


#Region "Browser"


    ''' <summary>
    ''' All four buttons open the same FuelTax dialog and differ only in the selection name. The
    ''' name is set before ShowDialog, so it is in place when the dialog opens.
    ''' </summary>
    Private Sub btnPage4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage4.ItemClick

        Dim uframe As New FuelTax
        Try
            objConfiguration.DataViewerSelectionName = "View Splits"
            Me.Cursor = Cursors.WaitCursor
            uframe.ShowInTaskbar = False
            ' ShowDialog blocks until the dialog closes, so the wait cursor stays on for as long
            ' as the dialog is open.
            uframe.ShowDialog()
        Catch ex As Exception
            ' FindLineNumber reports the line in this program's code where the caught exception
            ' was thrown, the innermost frame of its stack trace that has a line number.
            WriteLog("Test Tab Button: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            If Not uframe Is Nothing Then uframe.Dispose()
            ' The cursor is reset in Finally, so an error does not leave the wait cursor showing.
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub btnPage2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage2.ItemClick

        Dim uframe As New FuelTax
        Try
            objConfiguration.DataViewerSelectionName = "View Fuel Tax Exemptions"
            Me.Cursor = Cursors.WaitCursor
            uframe.ShowInTaskbar = False
            uframe.ShowDialog()
        Catch ex As Exception
            WriteLog("Test Tab Button: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not uframe Is Nothing Then uframe.Dispose()
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub btnPage1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage1.ItemClick

        Dim uframe As New FuelTax
        Try
            objConfiguration.DataViewerSelectionName = "View Special Pricing"
            Me.Cursor = Cursors.WaitCursor
            uframe.ShowInTaskbar = False
            uframe.ShowDialog()
        Catch ex As Exception
            WriteLog("Test Tab Button: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not uframe Is Nothing Then uframe.Dispose()
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    Private Sub btnPage3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage3.ItemClick

        Dim uframe As New FuelTax
        Try
            objConfiguration.DataViewerSelectionName = "View Bookings"
            Me.Cursor = Cursors.WaitCursor
            uframe.ShowInTaskbar = False
            uframe.ShowDialog()
        Catch ex As Exception
            WriteLog("Test Tab Button: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not uframe Is Nothing Then uframe.Dispose()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region


#Region "Log File Creation"


    ''' <summary>
    ''' This procedure creates the log file for ET. If the file already exists, then it will open it for writing else create the file and open it for writing
    ''' </summary>
    ''' <remarks></remarks>
    Sub OpenFile()

        Dim strFileName As String

        Try

            If Not System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If

            ' One log file per day. The short date depends on the current culture, and only "/" is
            ' replaced, because it cannot appear in a file name. Other separators such as "." or
            ' "-" are kept as they are.
            strFileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim(), "/", "_") & ".log"

            'Check if file exists
            If File.Exists(strFileName) Then

                ' An existing file is opened for append, so earlier entries from the same day are
                ' kept.
                fileStream = New FileStream(strFileName, FileMode.Append, FileAccess.Write)
            Else

                'Create a New file
                fileStream = New FileStream(strFileName, FileMode.Create, FileAccess.Write)


            End If
            streamWriter = New StreamWriter(fileStream)

            Return

        Catch ex As Exception

            ' Errors are shown to the user and not rethrown, so WriteLog carries on after a failed
            ' open.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return

        End Try

    End Sub

    ''' <summary>
    ''' Writes the error message in the log file which is created for Energy trac. 
    ''' </summary>
    ''' <param name="strComments">Error Message</param>
    ''' <remarks></remarks>
    Sub WriteLog(ByVal strComments As String)

        Try


            ' The file is opened and closed for each entry, so every entry reaches the disk at
            ' once and the log is not held open between errors.
            OpenFile()

            ' Date.Now is turned into text in the current culture's format.
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")

            CloseFile()

        Catch ex As Exception

            ' Release the daily log so later entries can open it again.
            CloseFile()

            'if fail to write into the log file then show the user there is a problem with the logging, since we might lose the error info.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' Close and flush the stream. 
    ''' </summary>
    ''' <remarks></remarks>
    Sub CloseFile()

        Try

            ' The writer must be closed before the stream, because closing it flushes its buffered
            ' text into the stream. Closing the stream first would lose the entry.
            streamWriter.Close()
            fileStream.Close()

            Return

        Catch ex As Exception

            'if fail to write into the log file then show the user there is a problem with the logging, 
            'since we might lose the error info.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return

        End Try

    End Sub

    ''' <summary>
    ''' Logic written to find Error line Number
    ''' </summary>
    ''' <param name="ex1"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String

        Dim st As System.Diagnostics.StackTrace
        Dim sf As System.Diagnostics.StackFrame
        Dim intLine As Integer
        Dim strLineNumber As String

        Try

            st = New StackTrace(ex1, True)
            ' The first frame with a line number is the innermost one in this program's code, so
            ' the line reported is where the error happened. GetFileLineNumber gives 0 for frames
            ' without debug symbols (the framework's); when no frame has one, 0 is returned. With
            ' no frames, GetFrame(0) returns Nothing, and the line after the loop throws into the
            ' Catch, which returns "Line Number not found.".
            sf = st.GetFrame(0)
            For intFrame As Integer = 1 To st.FrameCount - 1
                If sf.GetFileLineNumber() = 0 Then sf = st.GetFrame(intFrame)
            Next
            intLine = sf.GetFileLineNumber()
            strLineNumber = Convert.ToString(intLine)

            Return strLineNumber

        Catch ex As Exception

            strLineNumber = "Line Number not found."

            Return strLineNumber

        End Try

    End Function

#End Region


End Class
