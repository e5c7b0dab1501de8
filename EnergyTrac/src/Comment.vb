' A form that loads a ticket comment into a text box, lets the user edit, clear, save or cancel
' it, and saves it through clsInvoice under the ticket comment number and type taken from
' Startup.objConfiguration. Save closes the form only after UpdateData sets blnSaved; otherwise
' focus goes back to the text box so the user can retry. Each handler catches its own exceptions
' and passes them to WriteLog. WriteLog opens a per-day log file under ETLogs, appends two lines
' and closes it again. The shared fileStream and streamWriter fields carry the open file from
' OpenFile through WriteLog to CloseFile, so those calls must run in that order.
Imports RenroRia

Public Class Comment
    Inherits Energy_Trac._Base

    ''' <summary>
    ''' Shared, so all instances of this form use one log stream. OpenFile replaces both fields and
    ''' CloseFile closes them, so they hold an open file only during a WriteLog call.
    ''' </summary>
    Public Shared fileStream As IO.FileStream
    Public Shared streamWriter As IO.StreamWriter
    Private objclsInvoice As New clsInvoice
    ''' <summary>
    ''' Filled through GetComment in Comment_Load; strErrmsg carries its failure text.
    ''' </summary>
    Private strComment As String = String.Empty
    Private strErrmsg As String = String.Empty
    ''' <summary>
    ''' Written only by UpdateData and read by btnSave_ItemClick to decide whether the form may
    ''' close.
    ''' </summary>
    Private blnSaved As Boolean = False

#Region " Control Events "
    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            ' Answering No saves nothing and leaves the form open with the text unchanged.
            If MessageBox.Show("Is this infomation correct?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                UpdateData()
                ' False means UpdateData already showed and logged the failure, so the form stays
                ' open for another attempt.
                If blnSaved Then
                    Me.Close()
                Else
                    txtComment.Focus()
                End If
            Else
                txtComment.Focus()
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Comment: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace() + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub
#End Region

#Region " Private Sub's and Function's "

    ''' <summary>
    ''' Trims the text and inserts it under the configured comment number and type. A False result
    ''' from InsertInvoiceComment becomes an exception carrying eventDescription, so the catch below
    ''' shows and logs it and blnSaved stays False.
    ''' </summary>
    Private Sub UpdateData()
        Dim eventDescription As String = String.Empty
        Dim ticketCommentHeader As String = Startup.objConfiguration.TicketCommentNumber
        Dim ticketComment As String = Trim(txtComment.Text)
        ' Reset before each attempt so only this call's outcome decides whether the form closes.
        blnSaved = False
        Try
            If Not objclsInvoice.InsertInvoiceComment(ticketCommentHeader, Startup.objConfiguration.TicketCommentType, ticketComment, eventDescription) Then
                Throw New Exception(eventDescription)
            End If
            blnSaved = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Comment: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace() + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            ' Yes closes without saving anything; No keeps the form and its text as they are.
            If MessageBox.Show("You have chosen to cancel the ticket comment. It will not appear on the printed invoice.", "Information", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Comment: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace() + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    '*******************************************************************************'
    '' Purpose   : This routine is used to undo changes.
    ''           :  
    '' Inputs    : 
    '' Outputs   : None
    '*******************************************************************************'
    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            ' Only clears the box; the comment loaded in Comment_Load is not restored.
            txtComment.Text = ""
            Cursor = Cursors.Default
        Catch ex As Exception
            WriteLog("Comment: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace() + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub Comment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Shortcuts act only when this setting is on, matching the caption prefixes added in
            ' Comment_Load. Each key triggers its button through PerformClick, so it follows the
            ' same confirmation path as a mouse click.
            If Startup.objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.F2 Then
                    btnSave.PerformClick()
                End If
                If e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                End If
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                ' Z triggers Undo only while Control is held, so typing the letter itself does not
                ' clear the comment.
                If e.Control = True Then
                    If e.KeyCode = Keys.Z Then
                        btnUndo.PerformClick()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Comment: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace() + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub Comment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Startup.objConfiguration.ShowShortCutKey = True Then
                ' Prefixes show the shortcut on each button, e.g. "F2 - " placed before the Save
                ' caption.
                btnSave.Caption = "F2 - " + btnSave.Caption
                btnUndo.Caption = "Ctrl+Z - " + btnUndo.Caption
                btnClose.Caption = "Esc - " + btnClose.Caption
                btnHelp.Caption = "F1 - " + btnHelp.Caption
            End If
            ' On a False result, strErrmsg becomes the exception message and the text box is left
            ' untouched. Otherwise strComment is copied into it.
            If Not objclsInvoice.GetComment(Startup.objConfiguration.TicketCommentNumber, Startup.objConfiguration.TicketCommentType, strComment, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
            txtComment.Text = strComment
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Comment: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace() + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens a fixed topic of the help file found in the HelpFiles folder beside the
            ' executable.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etinvoice.htm")
        Catch ex As Exception
            WriteLog("Comment: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace() + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    '------------------------------------------------------------------------------------------------------------------   
    'Purpose : Error log file is created
    'Inputs  : Error log folder path  
    'Outputs : 
    '------------------------------------------------------------------------------------------------------------------
    Public Sub OpenFile()
        Try
            If System.IO.Directory.Exists(Application.StartupPath + "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' Slashes in the short date become underscores so the date can be used in a file name,
            ' giving one log file per day. The date format comes from the current culture, and
            ' separators other than slashes are kept as they are.
            Dim fileName As String = Application.StartupPath + "\ETLogs\ETLogs-" + Replace(Now.ToShortDateString().Trim(), "/", "_") + ".log"
            ' An existing day's file is appended to, and a new one is created. Both are opened for
            ' writing only.
            If System.IO.File.Exists(fileName) Then
                fileStream = New System.IO.FileStream(fileName, System.IO.FileMode.Append, System.IO.FileAccess.Write)
            Else
                fileStream = New System.IO.FileStream(fileName, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            End If
            streamWriter = New System.IO.StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    '------------------------------------------------------------------------------------------------------------------   
    'Purpose : Write the error log to a log file
    'Inputs  : String of the error message
    'Outputs : Log messages written into the log file
    '------------------------------------------------------------------------------------------------------------------
    Public Sub WriteLog(ByVal strComments As String)
        Try
            ' Each entry opens and closes the file itself, so no handle stays open between logged
            ' errors.
            OpenFile()
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    '------------------------------------------------------------------------------------------------------------------   
    'Purpose : Closes the stream reader and file stream object
    'Inputs  : 
    'Outputs : 
    '------------------------------------------------------------------------------------------------------------------
    Public Sub CloseFile()
        Try
            ' Closing the writer flushes its buffered lines before the underlying file stream is
            ' closed.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    '------------------------------------------------------------------------------------------------------------------   
    'Purpose : Finds line number for error log
    'Inputs  : Exception stack trace
    'Outputs : Line number for error log
    '------------------------------------------------------------------------------------------------------------------
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim iLine As Integer
            Dim frame As System.Diagnostics.StackFrame
            ' Passing True asks for file and line information, which is present only when debug
            ' symbols are available. Without them GetFileLineNumber returns 0.
            Dim trace As New System.Diagnostics.StackTrace(ex1, True)
            ' The last frame of an exception's trace is the method where it was caught. If the
            ' trace has no frames, GetFrame(-1) yields Nothing, the next line throws, and the
            ' catch returns the fallback text.
            frame = trace.GetFrame(trace.FrameCount - 1)
            iLine = frame.GetFileLineNumber()
            Return Convert.ToString(iLine)
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function

#End Region
End Class
