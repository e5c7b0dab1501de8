' Shows one ticket message read from the configuration object in a memo box, lets it be edited and
' saved when configuration saving is enabled, and reloads it on Undo. Load fills the memo from the
' message dataset. Save writes the text through UpdateData and then reruns Load. Undo only reruns
' Load. Each handler catches its own errors, shows them and passes them to WriteLog, which opens a
' daily log file, appends the entry and closes it through the two shared stream fields. When
' shortcut keys are enabled, keys are routed to the toolbar buttons and Shown adds tooltips that
' name those keys.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.IO

Public Class ChangeTicketMessage
    ''' <summary>
    ''' Shared by every instance of this form. OpenFile sets these streams and CloseFile releases
    ''' them, so they hold an open file only while WriteLog runs.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    Public Shared streamWriter As System.IO.StreamWriter
    ''' <summary>
    ''' Passed to the configuration calls and thrown as the exception message when those calls
    ''' return False.
    ''' </summary>
    Dim strErrmsg As String = ""
    ''' <summary>
    ''' Maps keys to toolbar button clicks only when shortcut keys are enabled in the configuration.
    ''' </summary>
    Private Sub ChangeTicketMessage_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Try
            If Startup.objConfiguration.ShowShortCutKey Then
                If e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                End If
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                If e.Control = True Then
                    If e.KeyCode = Keys.Z Then
                        btnUndo.PerformClick()
                    End If
                    ' Ctrl+S also checks that Save is visible, so read-only mode cannot save from
                    ' the keyboard.
                    If e.KeyCode = Keys.S AndAlso btnSave.Visibility = BarItemVisibility.Always Then
                        btnSave.PerformClick()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Message: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Also called directly with Nothing arguments by Save and Undo, so each reload reapplies the
    ''' visibility and read-only settings before it reads the data again.
    ''' </summary>
    Private Sub ChangeTicketMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dSTics As New DataSet
        Try
            ' Trim("Y") is just "Y", so only an exact "Y" makes the memo editable and shows Save
            ' and Undo.
            If Startup.objConfiguration.SaveConfigSettings = Trim("Y") Then
                btnSave.Visibility = BarItemVisibility.Always
                MemoTicketMessage.Properties.ReadOnly = False
                btnUndo.Visibility = BarItemVisibility.Always
            Else
                btnSave.Visibility = BarItemVisibility.Never
                MemoTicketMessage.Properties.ReadOnly = True
                btnUndo.Visibility = BarItemVisibility.Never
            End If
            ' A False result is turned into an exception so that it reaches the shared catch block
            ' below.
            If Not Startup.objConfiguration.GetTicketMessage(dSTics, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If

            If dSTics.Tables("tblmessage").Rows.Count > 0 Then
                Dim count As Integer
                ' Each row overwrites the memo's text and name, so the last row wins. With rows A
                ' then B, the memo shows B's trimmed value and is named "txt" plus B's chrID.
                For count = 0 To (dSTics.Tables("tblmessage").Rows.Count - 1)
                    ' A null or empty value clears the memo instead of keeping text left over from
                    ' an earlier row or an earlier load.
                    If Not IsDBNull(dSTics.Tables("tblmessage").Rows(count).Item("vchrParamValue")) Then
                        If dSTics.Tables("tblmessage").Rows(count).Item("vchrParamValue") <> "" Then
                            MemoTicketMessage.Text = Trim(dSTics.Tables("tblmessage").Rows(count).Item("vchrParamValue"))
                        Else
                            MemoTicketMessage.Text = ""
                        End If
                    Else
                        MemoTicketMessage.Text = ""
                    End If
                    MemoTicketMessage.Name = "txt" & Trim(dSTics.Tables("tblmessage").Rows(count).Item("chrID"))
                Next
            Else
                ' An empty message table is reported through the same error path as a failed
                ' fetch.
                Throw New Exception("No messages were found. Please contact the admin for an update.")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Message: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' The Finally block runs on both success and error, so the dataset is always disposed
            ' and the cursor is always reset.
            If Not dSTics Is Nothing Then
                dSTics.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Setting DialogResult closes the form when it was shown with ShowDialog.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Message: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            UpdateData()
            ' Reloads from the store after the update so the memo shows the saved, trimmed value.
            ChangeTicketMessage_Load(Nothing, Nothing)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Message: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Errors are caught here, so btnSave_ItemClick's own catch never sees a failed update. The
    ''' form is closed after the attempt whether or not it succeeded.
    ''' </summary>
    Private Sub UpdateData()
        Try
            ' The id sent to the update comes from the memo's Tag, and its text is trimmed before
            ' saving.
            Dim strid As String = Trim(MemoTicketMessage.Tag)
            Dim strtxmsg As String = Trim(MemoTicketMessage.Text)
            If Not Startup.objConfiguration.UpdateTicketMessage(strid, strtxmsg, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Message: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
        Me.Close()
    End Sub

    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Undo throws away unsaved edits by reading the stored message again.
            ChangeTicketMessage_Load(Nothing, Nothing)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Message: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens the topic page inside the compiled help file in the application folder.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "ettckmsg.htm")
        Catch ex As Exception
            ' Help failures are only logged, with no message box.
            WriteLog("Change Ticket Message: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub ChangeTicketMessage_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            If Startup.objConfiguration.ShowShortCutKey Then
                btnSave.SuperTip = New DevExpress.Utils.SuperToolTip
                btnSave.SuperTip.Items.Add("Ctrl+S")
                btnUndo.SuperTip = New DevExpress.Utils.SuperToolTip
                btnUndo.SuperTip.Items.Add("Ctrl+Z")
                btnClose.SuperTip = New DevExpress.Utils.SuperToolTip
                btnClose.SuperTip.Items.Add("Esc")
                btnHelp.SuperTip = New DevExpress.Utils.SuperToolTip
                btnHelp.SuperTip.Items.Add("F1")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Message: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Public Sub OpenFile()
        Dim strFile As String
        Try
            ' Creates the log folder on first use so the FileStream constructor below does not
            ' fail on a missing directory.
            If Not System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' One file per day, named from the short date with "/" replaced by "_". For example, a
            ' date shown as m/d/yyyy gives ETLogs-m_d_yyyy.log. The exact name depends on the
            ' culture's date format.
            strFile = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            ' Append adds to the same day's existing file. Create starts a new file.
            If File.Exists(strFile) Then
                fileStream = New FileStream(strFile, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFile, FileMode.Create, FileAccess.Write)
            End If

            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            ' On failure the shared fields keep whatever values they held before.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Sub WriteLog(ByVal strComments As String)
        Try
            ' Opens, writes and closes for each entry, so the file is not held open between
            ' entries.
            OpenFile()
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            ' A dashed line separates entries in the log.
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub CloseFile()
        Try
            ' Closing the writer first flushes its buffered text before the underlying stream
            ' closes.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the line number as text, or a fallback message if the lookup throws.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Dim LineNumber As String
        Try
            ' The True argument asks for file and line information, which is only present when
            ' debug symbols are available.
            Dim MyStackTrace As New System.Diagnostics.StackTrace(ex1, True)
            ' Takes the last frame of the exception's trace, the outermost captured method, not
            ' the frame where the exception was thrown.
            Dim MyStackFrame As System.Diagnostics.StackFrame = MyStackTrace.GetFrame(MyStackTrace.FrameCount - 1)
            ' GetFileLineNumber gives 0 when no line information is available, so "0" can be
            ' returned.
            Dim Line As Int32 = MyStackFrame.GetFileLineNumber
            LineNumber = Convert.ToString(Line)

        Catch ex As Exception
            LineNumber = "Line Number not found."
        End Try
        Return LineNumber
    End Function
End Class
