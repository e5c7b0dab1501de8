' A fuel-loading menu form that fills its labels from the shared configuration, runs a clock and
' opens the tankwagon load, bill-of-lading reprint, about and help screens. When shortcut keys are
' enabled, number, F1 and Escape keys press the matching buttons, and the button captions get a
' key prefix. Handlers catch their own exceptions and pass a message to WriteLog. WriteLog calls
' OpenFile, writes and then calls CloseFile, so the shared streams are open only during that call,
' and FindLineNumber adds a line number to the entry.
Partial Public Class MenuLoadFuel
   Inherits _Base

   Private Sub MenuLoadFuel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Application.DoEvents()
        Try
            ' Keys are mapped only when shortcuts are enabled, the same condition under which Load
            ' adds the "1 -", "2 -" and "Esc -" caption prefixes, so the hints and the keys stay
            ' in step.
            If Startup.objConfiguration.ShowShortCutKey = True Then
                ' PerformClick runs the same Click handler as the mouse, so a keyboard launch gets
                ' the same error logging; the main-row 1 key and the keypad 1 key both count.
                If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then btnLoadTankwagon.PerformClick()
                If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then btnReprintBillOfLading.PerformClick()
                If e.KeyCode = Keys.F1 Then btnHelp.PerformClick()
                If e.KeyCode = Keys.Escape Then btnReturn.PerformClick()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call WriteLog("Menu LoadFuel: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

   End Sub

   Private Sub MenuLoadFuel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

      Try
         lblCopyright.Caption = "© " & Startup.objConfiguration.Copyright
         lblCompany.Text = Startup.objConfiguration.prptCoopName
         lblVersion.Caption = "Energy Trac Version: " & Startup.objConfiguration.VersionNumber

         ' The number prefixes and the "Esc" caption appear together, only when shortcut keys
         ' are enabled; the live clock runs either way.
         If Startup.objConfiguration.ShowShortCutKey = True Then
            btnLoadTankwagon.Text = " 1 - " & btnLoadTankwagon.Text
            btnReprintBillOfLading.Text = " 2 - " & btnReprintBillOfLading.Text
            btnReturn.Caption = "Esc - " & btnReturn.Caption
         End If
         ' The time is set at once so the label is not blank before the timer's first tick, after
         ' which Timer1_Tick keeps it current.
         lblTime.Text = DateTime.Now.ToString("hh:mm tt")
         Timer1.Enabled = True

      Catch ex As Exception
         MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
         Call WriteLog("Menu LoadFuel: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
      End Try

   End Sub

   Private Sub btnReturn_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick
      Me.Close()
   End Sub

   Private Sub lblDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDate.TextChanged
      ' Any change to the label's text is replaced with today's date, so the label always shows
      ' the current date whatever is assigned to it.
      lblDate.Text = DateTime.Now.Date()
   End Sub

   Private Sub lblTime_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTime.TextChanged
      ' "hh:mm tt" is a 12-hour clock with a leading zero and AM/PM, so 2:05 in the afternoon
      ' shows as "02:05 PM".
      lblTime.Text = DateTime.Now.ToString("hh:mm tt")
   End Sub

   Private Sub btnLoadTankwagon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadTankwagon.Click
      'Runs Load Fuel Screen
      Using frm As New TankwagonLoadViaBulkPlant
         Try
            frm.ShowDialog()
         Catch ex As Exception
            MessageBox.Show(ex.Message)
            Call WriteLog("Menu LoadFuel: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
         End Try
      End Using
   End Sub

   Private Sub btnReprintBillOfLading_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReprintBillOfLading.Click
      Using frm As New InvoiceVoid
         Try
            ' The wait cursor is restored in Finally, so the menu does not keep it if building or
            ' showing the dialog throws.
            Me.Cursor = Cursors.WaitCursor
            ' ReprintType is assigned before ShowDialog, so its value is in place before the
            ' dialog is shown.
            frm.ReprintType = "ReprintBillOfLading"
            frm.ShowDialog()
         Catch ex As Exception
            MessageBox.Show(ex.Message)
            Call WriteLog("Menu LoadFuel: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
         Finally
            Me.Cursor = Cursors.Default
         End Try
      End Using
   End Sub

   Private Sub btnAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
      Using frm As New About
         Try
            frm.ShowInTaskbar = False
            frm.ShowDialog()
         Catch ex As Exception
            MessageBox.Show(ex.Message)
            Call WriteLog("Menu LoadFuel: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
         End Try
      End Using
   End Sub

   Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
      Try
         ' The help file is looked up in HelpFiles under the program folder, opening at the given
         ' topic page; a failure is only logged, with no message box.
         Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etblkplntmenu.htm")
      Catch ex As Exception
         Call WriteLog("Menu LoadFuel: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
      End Try
   End Sub

   Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
      lblTime.Text = DateTime.Now.ToString("hh:mm tt")
   End Sub

    ''' <summary>
    ''' These streams are Shared, so every instance of the form uses the same pair, and they stay
    ''' set from OpenFile until CloseFile.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    Public Shared streamWriter As System.IO.StreamWriter
    Public Sub OpenFile()
        Try
            'Set File path of Error Log
            Dim _stFilePath As String
            'Check if folder exists for the log
            If System.IO.Directory.Exists(Application.StartupPath + "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath + "\ETLogs")
            End If
            ' One log file per day: slashes in the short date become underscores, so a date shown
            ' as m/d/yyyy gives ETLogs-m_d_yyyy.log, while other separators are kept as they are.
            _stFilePath = Application.StartupPath & "\ETLogs\" & "ETLogs-" & Replace(Now.ToShortDateString.Trim(), "/", "_") & ".log"
            If System.IO.File.Exists(_stFilePath) = True Then
                fileStream = New System.IO.FileStream(_stFilePath, IO.FileMode.Append, IO.FileAccess.Write)
            Else
                fileStream = New System.IO.FileStream(_stFilePath, IO.FileMode.Create, IO.FileAccess.Write)
            End If
            streamWriter = New System.IO.StreamWriter(fileStream)
        Catch ex As Exception
            ' Clearing both fields on failure lets WriteLog see Nothing and skip writing instead
            ' of using a half-opened stream.
            If fileStream IsNot Nothing Then fileStream.Close()
            fileStream = Nothing
            streamWriter = Nothing
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            ' Exits quietly when OpenFile could not open the log, since it has already shown its
            ' message.
            If streamWriter Is Nothing Then Exit Sub
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            ' Closing after every entry flushes it to disk and frees the file for the next call,
            ' which reopens it in append mode.
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Dim strMessage As String
        Try
            Dim st As New System.Diagnostics.StackTrace(ex1, True)
            ' In an exception's stack trace the last frame is the outermost one, the method that
            ' caught the exception; GetFileLineNumber gives 0 when no debug symbols are present.
            Dim sf As System.Diagnostics.StackFrame = st.GetFrame(st.FrameCount - 1)
            Dim intLineNumber As Integer = sf.GetFileLineNumber()
            strMessage = Convert.ToString(intLineNumber)
        Catch ex As Exception
            ' An empty trace makes GetFrame return Nothing, and the resulting error lands here, so
            ' the function always returns some text.
            strMessage = "Line Number not found."
        End Try
        Return strMessage
    End Function

End Class
