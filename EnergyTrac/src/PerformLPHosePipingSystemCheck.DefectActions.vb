' Code-behind for a hose and piping check form. It toggles an explanation box for each of the
' defect questions numbered 02 through 22, opens help, prefixes shortcut keys on toolbar captions
' when the form first appears, and normalizes the tested date. It also writes errors to a daily
' text log. Every handler catches its own exceptions and passes them to WriteLog, which builds the
' entry with FindLineNumber. WriteLog calls OpenFile and CloseFile in that order for each entry,
' and both use the class's fileStream and streamWriter fields, so the log file is open only while
' one entry is being written.
Partial Public Class PerformLPHosePipingSystemCheck
    Inherits _Base

#Region "Defects Actions"

    ''' <summary>
    ''' Each radOkDefectNN handler from 02 to 22 follows the same rule and is paired only with the
    ''' txtExplainNN box of the same number. Adding a question means adding both controls and a copy
    ''' of this handler.
    ''' </summary>
    Private Sub radOkDefect02_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect02.SelectedIndexChanged
        Try
            ' Only the item at index 1 asks for an explanation. Index 0, any later index, or no
            ' selection (-1) takes the Else branch and hides the box.
            If radOkDefect02.SelectedIndex = 1 Then
                txtExplain02.Visible = True
                ' Focus is set after the box is made visible, so the cursor lands in it ready for
                ' typing.
                txtExplain02.Focus()
            Else
                ' Hiding leaves any text already typed in the box. If the answer is switched back
                ' to index 1, the earlier explanation shows again.
                txtExplain02.Visible = False
            End If
        Catch ex As Exception
            ' Errors are only logged, not shown to the user, so a failure here leaves the box in
            ' whatever state it reached. The text is the message, the stack trace and the line
            ' number from FindLineNumber.
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    ''' <summary>
    ''' Same show, hide and focus rule as radOkDefect02, applied to txtExplain03.
    ''' </summary>
    Private Sub radOkDefect03_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect03.SelectedIndexChanged
        Try
            If radOkDefect03.SelectedIndex = 1 Then
                txtExplain03.Visible = True
                txtExplain03.Focus()
            Else
                txtExplain03.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect04_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect04.SelectedIndexChanged
        Try
            If radOkDefect04.SelectedIndex = 1 Then
                txtExplain04.Visible = True
                txtExplain04.Focus()
            Else
                txtExplain04.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect05_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect05.SelectedIndexChanged
        Try
            If radOkDefect05.SelectedIndex = 1 Then
                txtExplain05.Visible = True
                txtExplain05.Focus()
            Else
                txtExplain05.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect06_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect06.SelectedIndexChanged
        Try
            If radOkDefect06.SelectedIndex = 1 Then
                txtExplain06.Visible = True
                txtExplain06.Focus()
            Else
                txtExplain06.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect07_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect07.SelectedIndexChanged
        Try
            If radOkDefect07.SelectedIndex = 1 Then
                txtExplain07.Visible = True
                txtExplain07.Focus()
            Else
                txtExplain07.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect08_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect08.SelectedIndexChanged
        Try
            If radOkDefect08.SelectedIndex = 1 Then
                txtExplain08.Visible = True
                txtExplain08.Focus()
            Else
                txtExplain08.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect09_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect09.SelectedIndexChanged
        Try
            If radOkDefect09.SelectedIndex = 1 Then
                txtExplain09.Visible = True
                txtExplain09.Focus()
            Else
                txtExplain09.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect10.SelectedIndexChanged
        Try
            If radOkDefect10.SelectedIndex = 1 Then
                txtExplain10.Visible = True
                txtExplain10.Focus()
            Else
                txtExplain10.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect11.SelectedIndexChanged
        Try
            If radOkDefect11.SelectedIndex = 1 Then
                txtExplain11.Visible = True
                txtExplain11.Focus()
            Else
                txtExplain11.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    ''' <summary>
    ''' Same rule again. The number in the handler name must match the txtExplain box it controls,
    ''' or the wrong box will toggle.
    ''' </summary>
    Private Sub radOkDefect12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect12.SelectedIndexChanged
        Try
            If radOkDefect12.SelectedIndex = 1 Then
                txtExplain12.Visible = True
                txtExplain12.Focus()
            Else
                txtExplain12.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect13.SelectedIndexChanged
        Try
            If radOkDefect13.SelectedIndex = 1 Then
                txtExplain13.Visible = True
                txtExplain13.Focus()
            Else
                txtExplain13.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect14.SelectedIndexChanged
        Try
            If radOkDefect14.SelectedIndex = 1 Then
                txtExplain14.Visible = True
                txtExplain14.Focus()
            Else
                txtExplain14.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect15.SelectedIndexChanged
        Try
            If radOkDefect15.SelectedIndex = 1 Then
                txtExplain15.Visible = True
                txtExplain15.Focus()
            Else
                txtExplain15.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect16.SelectedIndexChanged
        Try
            If radOkDefect16.SelectedIndex = 1 Then
                txtExplain16.Visible = True
                txtExplain16.Focus()
            Else
                txtExplain16.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect17.SelectedIndexChanged
        Try
            If radOkDefect17.SelectedIndex = 1 Then
                txtExplain17.Visible = True
                txtExplain17.Focus()
            Else
                txtExplain17.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect18.SelectedIndexChanged
        Try
            If radOkDefect18.SelectedIndex = 1 Then
                txtExplain18.Visible = True
                txtExplain18.Focus()
            Else
                txtExplain18.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect19.SelectedIndexChanged
        Try
            If radOkDefect19.SelectedIndex = 1 Then
                txtExplain19.Visible = True
                txtExplain19.Focus()
            Else
                txtExplain19.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect20.SelectedIndexChanged
        Try
            If radOkDefect20.SelectedIndex = 1 Then
                txtExplain20.Visible = True
                txtExplain20.Focus()
            Else
                txtExplain20.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect21_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect21.SelectedIndexChanged
        Try
            If radOkDefect21.SelectedIndex = 1 Then
                txtExplain21.Visible = True
                txtExplain21.Focus()
            Else
                txtExplain21.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub

    Private Sub radOkDefect22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radOkDefect22.SelectedIndexChanged
        Try
            If radOkDefect22.SelectedIndex = 1 Then
                txtExplain22.Visible = True
                txtExplain22.Focus()
            Else
                txtExplain22.Visible = False
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub
#End Region

#Region "Help Button Click"
    ''' <summary>
    ''' Wired to btnhelp through Handles, so the handler's name does not matter for the wiring.
    ''' </summary>
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnhelp.ItemClick
        Try
            ' The .chm path is built from the folder the application started in, and the second
            ' argument opens a specific topic page inside the help file. If the file or topic is
            ' missing, any exception goes to the log and no message box appears.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "ethosepipesyschk.htm")
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub
#End Region

#Region "Form Shown Event"
    ''' <summary>
    ''' Runs on the Windows Forms Shown event. That event fires only the first time a form instance
    ''' is displayed, so the prefixes below are added once and do not pile up.
    ''' </summary>
    Private Sub PerformLPHosePipingSystemCheck_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' The key labels are prepended to the existing captions only when the configuration
            ' asks for them. For example, a save caption "Save" becomes "F2 - Save". The labels
            ' here are only text; the keys themselves are handled elsewhere.
            If Startup.objConfiguration.ShowShortCutKey Then
                btnSave.Caption = "F2 - " & btnSave.Caption
                btnClose.Caption = "Esc - " & btnClose.Caption
                btnUndo.Caption = "Ctrl + Z - " & btnUndo.Caption
                btnPage1.Caption = "F3 - " & btnPage1.Caption
                btnPage2.Caption = "F4 - " & btnPage2.Caption
                btnPage3.Caption = "F5 - " & btnPage3.Caption
            End If
            ' Focus goes to the hose assembly id box after the captions are set, so entry starts
            ' at that field.
            txtHoseAssemblyIdNumber.Focus()
        Catch ex As Exception
            ' Unlike the other handlers, this one shows the error to the user before logging it.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub
#End Region

#Region "Date Leave|"
    ''' <summary>
    ''' Runs when focus leaves the date box. It reformats a date the user typed into the current
    ''' culture's short date form.
    ''' </summary>
    Private Sub txtDateTested_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDateTested.Leave
        Try
            ' Empty text is left alone, so the field can stay blank.
            If txtDateTested.Text <> "" Then
                ' Text that IsDate cannot read is kept exactly as typed, so a later step can still
                ' see and report it.
                If IsDate(txtDateTested.Text) Then
                    ' CDate parses the text and ToShortDateString writes it back without any time
                    ' part. For example, a value typed with a time of day keeps only its date.
                    txtDateTested.Text = CDate(txtDateTested.Text).ToShortDateString
                End If
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex) + "")
        End Try
    End Sub
#End Region

#Region "Log Errors to File"
    ''' <summary>
    ''' Opens the day's log for writing and leaves the writer in streamWriter for WriteLog to use.
    ''' CloseFile must be called afterwards to release the file.
    ''' </summary>
    Public Sub OpenFile()
        Try
            Dim logFilePath As String
            ' Creates the ETLogs folder under the startup folder on first use, so the FileStream
            ' below does not fail on a missing directory.
            If System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' One file per day. The current short date is trimmed and each "/" becomes "_" to keep
            ' the name legal, giving a name such as ETLogs-<date with underscores>.log. Any other
            ' separator the culture uses is left as it is.
            logFilePath = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            ' An existing file for today is opened in Append mode so earlier entries are kept.
            ' Otherwise Create makes a new file.
            If System.IO.File.Exists(logFilePath) Then
                fileStream = New System.IO.FileStream(logFilePath, System.IO.FileMode.Append, System.IO.FileAccess.Write)
            Else
                fileStream = New System.IO.FileStream(logFilePath, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            End If
            ' The StreamWriter is layered on the stream. Writing goes through it, and closing it
            ' flushes buffered text.
            streamWriter = New System.IO.StreamWriter(fileStream)
        Catch ex As Exception
            ' Errors are only shown and are not rethrown. If opening fails, the fields keep
            ' whatever they held before, and WriteLog still goes on to write.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Each call writes one entry: a timestamp, two spaces and the text, then a dashed separator
    ''' line. The file is opened and closed around every entry.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            ' Opening per entry means no file handle is held between errors. Other entries written
            ' the same day land in the same daily file.
            OpenFile()
            ' DateTime.Now is joined with & using its default string form, so the timestamp
            ' follows the current culture.
            streamWriter.WriteLine(System.DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            ' Closing here flushes both lines to disk. Without it the text could stay in the
            ' writer's buffer and the file would stay locked.
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the writer before the stream. The writer flushes its buffered text into the stream
    ''' while closing, so reversing the order could lose the last lines.
    ''' </summary>
    Public Sub CloseFile()
        Try
            ' If OpenFile never succeeded, streamWriter may be Nothing. The resulting exception is
            ' caught below and shown as the same log message.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns, as text, the source line number taken from the last frame of the exception's stack
    ''' trace. It returns a fixed message if that cannot be read.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim ex As Exception = ex1
            Dim lineNumber As Integer = 0
            ' Passing True asks the StackTrace to collect file and line details. These are only
            ' available when debug symbols are present; otherwise the line number reads as 0 and
            ' "0" is returned.
            Dim st As System.Diagnostics.StackTrace = New System.Diagnostics.StackTrace(ex, True)
            ' For an exception's trace, frame 0 is where it was thrown and the last frame is the
            ' outermost method it passed through, here the handler that caught it. For example, if
            ' Focus() throws inside a handler, the line reported is the Focus call in that
            ' handler.
            Dim sf As System.Diagnostics.StackFrame = st.GetFrame(st.FrameCount - 1)
            ' GetFileLineNumber gives 0 when the frame has no line information. That 0 is
            ' converted to "0" rather than treated as an error.
            lineNumber = sf.GetFileLineNumber()
            Return Convert.ToString(lineNumber)
        Catch ex As Exception
            ' Any failure while reading the trace, such as no frame being available, returns this
            ' text so the calling WriteLog line can still be built.
            Return ("Line Number not found.")
        End Try
    End Function
#End Region

End Class
