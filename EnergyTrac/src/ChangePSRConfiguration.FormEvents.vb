' Event handlers for a nine-page settings form, plus the error log that all of them write to. On
' load the form adds shortcut tooltips, fills the printer list, unlocks editors on the current
' page when SaveConfigSettings is "Y", and binds page 1. Function keys, Ctrl+S and Ctrl+Z trigger
' the same toolbar items as mouse clicks. Opening page 9 first saves the visible page (when saving
' is allowed), then unlocks, binds and sets the copy-count boxes. Every handler catches its own
' exceptions and passes them to WriteLog, which opens, writes and closes a per-day file through
' the form-level fileStream and streamWriter fields.
#Region " Imports "

Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid

#End Region

Partial Public Class ChangePSRConfiguration
    Inherits _Base

#Region " Variables "

#End Region

#Region " Undo Event "

    ''' <summary>
    ''' Reloads only the visible page by re-running its bind routine, so pages that are not visible
    ''' are left alone. Pages are matched by their Name: the first eight are "tab1" to "tab8", but
    ''' the ninth is named "Page9", so a page with any other name is not reloaded.
    ''' </summary>
    Private Sub btnUndo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        Try

            ' The wait cursor is put back in Finally, so it is restored even when binding throws.
            Cursor = Cursors.WaitCursor

            If tabChangeTicket.SelectedTabPage.Name = "tab1" Then
                binddata_tab1()
            ElseIf tabChangeTicket.SelectedTabPage.Name = "tab2" Then
                BindData_Tab2()
            ElseIf tabChangeTicket.SelectedTabPage.Name = "tab3" Then
                BindData_Tab3()
            ElseIf tabChangeTicket.SelectedTabPage.Name = "tab4" Then
                Binddata_Tab4()
            ElseIf tabChangeTicket.SelectedTabPage.Name = "tab5" Then
                Binddata_Tab5()
            ElseIf tabChangeTicket.SelectedTabPage.Name = "tab6" Then
                Binddata_Tab6()
            ElseIf tabChangeTicket.SelectedTabPage.Name = "tab7" Then
                BindData_Tab7()
            ElseIf tabChangeTicket.SelectedTabPage.Name = "tab8" Then
                BindData_Tab8()
            ElseIf tabChangeTicket.SelectedTabPage.Name = "Page9" Then
                BindData_Tab9()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region " Form Validation Events "

#Region " Form Closing Event "

    ''' <summary>
    ''' Runs LaptopConfiguration on every close. A failure is only logged and does not cancel the
    ''' close.
    ''' </summary>
    Private Sub ChangePSRConfiguration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            objConfiguration.LaptopConfiguration()
        Catch ex As Exception
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#End Region

#Region " Form Key Down Event "

    ''' <summary>
    ''' Shortcuts work only when ShowShortCutKey is True. F2 to F10 map to pages 1 to 9, Esc to
    ''' Close and F1 to Help. The keys are checked one by one rather than as alternatives, but each
    ''' press has a single KeyCode, so at most one page button fires.
    ''' </summary>
    Private Sub ChangePSRConfiguration_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.F2 Then
                    btnPage1.PerformClick()
                End If
                If e.KeyCode = Keys.F3 Then
                    btnPage2.PerformClick()
                End If
                If e.KeyCode = Keys.F4 Then
                    btnPage3.PerformClick()
                End If
                If e.KeyCode = Keys.F5 Then
                    btnPage4.PerformClick()
                End If
                If e.KeyCode = Keys.F6 Then
                    btnPage5.PerformClick()
                End If
                If e.KeyCode = Keys.F7 Then
                    btnPage6.PerformClick()
                End If
                If e.KeyCode = Keys.F8 Then
                    btnPage7.PerformClick()
                End If
                If e.KeyCode = Keys.F9 Then
                    btnPage8.PerformClick()
                End If
                If e.KeyCode = Keys.F10 Then
                    btnPage9.PerformClick()
                End If
                If e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                End If
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If

                ' Ctrl+S acts only while Save is visible, which ChangeStateControl arranges when
                ' SaveConfigSettings is "Y". Ctrl+Z needs no such check.
                If e.Control = True Then
                    If e.KeyCode = Keys.S AndAlso btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
                        btnSave.PerformClick()
                    End If
                    If e.KeyCode = Keys.Z Then
                        btnUndo.PerformClick()
                    End If
                End If
            End If
            ' Enter is turned into Tab whatever the shortcut setting, so pressing Enter moves
            ' focus to the next control instead of confirming.
            If e.KeyCode = Keys.Enter Then
                SendKeys.Send("{TAB}")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#End Region

#End Region

#Region " Form Load "

    ''' <summary>
    ''' The order of steps matters: tooltips and title first, then the printer list, then the editor
    ''' unlock for the current page, then page 1 is bound.
    ''' </summary>
    Private Sub ChangePSRConfiguration_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' strEnableKey keeps the value ComboBoxEdit1 holds at load, before any binding runs.
            strEnableKey = ComboBoxEdit1.EditValue

            ' Each tooltip shows the key that KeyDown maps to that button, so the two lists must
            ' be changed together.
            If objConfiguration.ShowShortCutKey = True Then
                btnPage1.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnPage1.SuperTip.Items.Add("F2")

                btnPage2.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnPage2.SuperTip.Items.Add("F3")

                btnPage3.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnPage3.SuperTip.Items.Add("F4")

                btnPage4.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnPage4.SuperTip.Items.Add("F5")

                btnPage5.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnPage5.SuperTip.Items.Add("F6")

                btnPage6.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnPage6.SuperTip.Items.Add("F7")

                btnPage7.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnPage7.SuperTip.Items.Add("F8")

                btnPage8.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnPage8.SuperTip.Items.Add("F9")

                btnPage9.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnPage9.SuperTip.Items.Add("F10")

                btnClose.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnClose.SuperTip.Items.Add("Esc")

                btnSave.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnSave.SuperTip.Items.Add("Ctrl+S")

                btnUndo.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnUndo.SuperTip.Items.Add("Ctrl+Z")

                btnHelp.SuperTip = New DevExpress.Utils.SuperToolTip()
                btnHelp.SuperTip.Items.Add("F1")
            End If

            Me.Text = "Change System Controls - Page 1"

            ' Called once here. The list is only ever added to, so calling it again would add
            ' every printer a second time.
            PopulateInstalledPrintersCombo()

            ChangeStateControl()

            binddata_tab1()

            ' SaveConfigSettings is trimmed before this comparison, so "Y " counts as "Y". Any
            ' other value leaves Save disabled, and the button can still be hidden by
            ' ChangeStateControl.
            If objConfiguration.SaveConfigSettings.ToString().Trim() = "Y" Then
            Else
                btnSave.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

#End Region

#Region " Change Control RedOnly true To False "

    ''' <summary>
    ''' Unlocks editing on the selected page only, and only when SaveConfigSettings is exactly "Y".
    ''' It never sets ReadOnly back to True, so with any other value the editors keep their
    ''' design-time state.
    ''' </summary>
    Private Sub ChangeStateControl()
        Try
            If objConfiguration.SaveConfigSettings = "Y" Then
                btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                ' Only direct children of the tab page are visited. Editors nested inside panels
                ' or group boxes on the page are not reached.
                For i As Integer = Me.tabChangeTicket.SelectedTabPage.Controls.Count - 1 To 0 Step -1

                    Dim ctrl As New Control
                    ctrl = Me.tabChangeTicket.SelectedTabPage.Controls.Item(i)

                    ' The test compares the full type name exactly, so a control of a class
                    ' derived from TextEdit or ComboBoxEdit does not match either branch.
                    If ctrl.GetType().ToString() = "DevExpress.XtraEditors.TextEdit" Then
                        Dim ctrl1 As DevExpress.XtraEditors.TextEdit = ctrl
                        ctrl1.Properties.ReadOnly = False

                    ElseIf ctrl.GetType().ToString() = "DevExpress.XtraEditors.ComboBoxEdit" Then
                        Dim ctrlcmb As DevExpress.XtraEditors.ComboBoxEdit = ctrl
                        ctrlcmb.Properties.ReadOnly = False
                        ' Button 0 is shown again, which brings back the combo box's drop-down.
                        ctrlcmb.Properties.Buttons.Item(0).Visible = True
                    End If
                Next

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#End Region

#Region " Save Event "

    ''' <summary>
    ''' updatedata runs only when the user answers Yes. No ends the handler with nothing changed.
    ''' </summary>
    Private Sub btnSave_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            If MessageBox.Show("Are you sure this information is correct?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                updatedata()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#End Region

#Region " HelpFiles Event "

    ''' <summary>
    ''' Opens the ETHelp.chm file from the HelpFiles folder under the startup path, at the
    ''' etpsrconfig.htm topic. A failure is logged but no message is shown.
    ''' </summary>
    Private Sub btnHelp_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etpsrconfig.htm")
        Catch ex As Exception
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#End Region

#Region " Populate Combo Box with Print Name "

    ''' <summary>
    ''' Adds each installed printer name to cboPage5_12 in the order the system lists them. Items
    ''' already in the list are kept.
    ''' </summary>
    Private Sub PopulateInstalledPrintersCombo()
        Try
            Dim i As Integer
            Dim PrinterName As String
            For i = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
                PrinterName = System.Drawing.Printing.PrinterSettings.InstalledPrinters(i)
                cboPage5_12.Properties.Items.Add(PrinterName)
            Next
        Catch ex As Exception
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#End Region

#Region " Selected Item From Print Name "

    ''' <summary>
    ''' Stores the chosen printer name in objConfiguration.PrinterName. While SelectedIndex is -1
    ''' (nothing chosen from the list), the stored name is left unchanged.
    ''' </summary>
    Private Sub cboPage5_12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Not cboPage5_12.SelectedIndex = -1 Then
                Dim printername As String = cboPage5_12.Text
                objConfiguration.PrinterName = printername
            End If
        Catch ex As Exception
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

#End Region

#Region " Tab 9 "

    ''' <summary>
    ''' The title is set and the current page is saved before the page changes, so updatedata acts
    ''' on the page being left. Saving happens only when SaveConfigSettings is "Y".
    ''' </summary>
    Private Sub btnPage9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage9.ItemClick
        Try
            Me.Text = "Change System Controls - Page 9"
            If objConfiguration.SaveConfigSettings = "Y" Then
                updatedata()
            End If

            tabChangeTicket.SelectedTabPage = Page9
            ChangeStateControl()
            BindData_Tab9()
            ' Runs after BindData_Tab9, so the copy-count boxes follow the value that binding put
            ' into cboPage5_11.
            enableNoofCopy()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub


    Private Sub cboPage5_11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPage5_11.SelectedIndexChanged

        Try
            enableNoofCopy()
        Catch ex As Exception
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub


    ''' <summary>
    ''' Index 1 of cboPage5_11 disables all eight copy-count boxes, txt91 to txt98. Any other index,
    ''' including -1 when nothing is selected, enables them.
    ''' </summary>
    Public Sub enableNoofCopy()
        Try
            If cboPage5_11.SelectedIndex = 1 Then
                txt91.Enabled = False
                txt92.Enabled = False
                txt93.Enabled = False
                txt94.Enabled = False
                txt95.Enabled = False
                txt96.Enabled = False
                txt97.Enabled = False
                txt98.Enabled = False

            Else
                txt91.Enabled = True
                txt92.Enabled = True
                txt93.Enabled = True
                txt94.Enabled = True
                txt95.Enabled = True
                txt96.Enabled = True
                txt97.Enabled = True
                txt98.Enabled = True
            End If
        Catch ex As Exception
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Shared Leave check for the eight copy-count boxes. sender is used late-bound, so it relies
    ''' on each sender having Text and Focus members. A blank or zero value shows a message and puts
    ''' focus back on the same box.
    ''' </summary>
    Private Sub txt91_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt98.Leave, txt97.Leave, txt96.Leave, txt94.Leave, txt95.Leave, txt92.Leave, _
                                                                                         txt93.Leave, txt91.Leave
        Try
            If Trim(sender.text) = "" Then
                MessageBox.Show("The value can not be blank. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                sender.Focus()
                Exit Sub
            End If
            If Not Trim(sender.text) = "" Then
                ' CInt rounds to the nearest even integer, so "0.4" becomes 0 and gets the zero
                ' message, while "2.5" becomes 2 and passes. Text that cannot be converted throws,
                ' and that exception is only logged, with no message to the user.
                If CInt(sender.text) = 0 Then
                    MessageBox.Show("The value can not be zero. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    sender.Focus()
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            WriteLog("Change System Settings: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#End Region

#Region " Error Logging "

    ''' <summary>
    ''' Opens the day's log file and leaves fileStream and streamWriter pointing at it, so CloseFile
    ''' must follow. The ETLogs folder is created on first use.
    ''' </summary>
    Public Sub OpenFile()
        Try
            Dim destination As String
            If Not System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If

            ' The file name comes from the current culture's short date with each "/" replaced by
            ' "_". Other separators, such as "." or "-", are kept as they are.
            destination = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            ' Append adds to an existing file for the same day, and Create starts a new one. Both
            ' use write access only.
            If System.IO.File.Exists(destination) Then
                fileStream = New System.IO.FileStream(destination, System.IO.FileMode.Append, System.IO.FileAccess.Write)
            Else
                fileStream = New System.IO.FileStream(destination, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            End If

            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception

            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Each entry is a timestamp line followed by a dashed separator. The file is opened and closed
    ''' on every call, so it is not held open between entries. If OpenFile fails, the write that
    ''' follows fails as well, and this catch shows the same notice.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' The writer is closed before the stream so that its buffered text is flushed into the stream
    ''' first. Closing the writer also closes the stream, so the second Close does nothing further.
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
    ''' Uses the last frame of the exception's stack trace, which is the method that caught the
    ''' exception rather than the place where it was thrown. GetFileLineNumber returns 0 when no
    ''' debug symbols are available, so "0" is a possible result.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim st As New System.Diagnostics.StackTrace(ex1, True)
            Dim sf As System.Diagnostics.StackFrame = st.GetFrame(st.FrameCount - 1)
            Dim line As Integer = sf.GetFileLineNumber()
            Return Convert.ToString(line)
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function
#End Region

End Class
