' Logging, help and page switching for the change-ticket screen. Key presses are turned into
' toolbar clicks, and the Load handler adds matching tooltip hints. The SaveConfigSettings flag
' decides whether Save/Undo show and whether the page combo boxes can be edited. Every handler
' catches its own exceptions, shows the message, and passes it to WriteLog with FindLineNumber.
' WriteLog opens the daily log file through OpenFile, writes the entry and closes it again through
' CloseFile, using the shared fileStream and streamWriter fields.
Imports System.IO
Imports DevExpress.XtraBars
Imports System.Diagnostics
Imports DevExpress.XtraEditors.Controls
Partial Public Class ChangeTicketControl
    Inherits _Base

    ''' <summary>
    ''' Turns keys into toolbar clicks, so each shortcut runs the same handler as clicking its
    ''' button. The function keys do not follow page order: F8 opens page 4 because F5–F7 go to
    ''' Terms, Price Level and PPD Tax, and F9/F10 open pages 5 and 6. The Load handler shows these
    ''' same keys as tooltips, so change both together.
    ''' </summary>
    Private Sub ChangeTicketControl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Every shortcut, including Esc and F1, works only when ShowShortCutKey is on. The
            ' Enter handling below does not depend on this setting.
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
                    btnTerms.PerformClick()
                End If
                If e.KeyCode = Keys.F6 Then
                    btnPriceLevel.PerformClick()
                End If
                If e.KeyCode = Keys.F7 Then
                    btnPPDTax.PerformClick()
                End If
                If e.KeyCode = Keys.F8 Then
                    btnPage4.PerformClick()
                End If
                If e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                End If
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                If e.KeyCode = Keys.F9 Then
                    btnPage5.PerformClick()
                End If
                If e.KeyCode = Keys.F10 Then
                    btnPage6.PerformClick()
                End If
                If e.Control = True Then
                    ' Ctrl+S only fires while Save is shown, so hiding Save in Load also turns off
                    ' its shortcut. Ctrl+Z has no such check and clicks Undo even when Undo is
                    ' hidden.
                    If e.KeyCode = Keys.S AndAlso btnSave.Visibility = BarItemVisibility.Always Then
                        btnSave.PerformClick()
                    End If
                    If e.KeyCode = Keys.Z Then
                        btnUndo.PerformClick()
                    End If
                End If
            End If
            ' Enter moves focus to the next control as Tab would, whether or not shortcuts are on.
            If e.KeyCode = Keys.Enter Then
                System.Windows.Forms.SendKeys.Send("{TAB}")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Change Ticket Control: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + Me.FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Sets up page 1. It adds the shortcut tooltips if enabled, applies the save permission,
    ''' limits the memo, sets the title and then binds page 1.
    ''' </summary>
    Private Sub ChangeTicketControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If objConfiguration.ShowShortCutKey = True Then
                ' Each button gets a new SuperToolTip whose only text is its key. The texts must
                ' match the key map in the KeyDown handler.
                Me.btnPage1.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnPage1.SuperTip.Items.Add("F2")
                Me.btnPage2.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnPage2.SuperTip.Items.Add("F3")
                Me.btnPage3.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnPage3.SuperTip.Items.Add("F4")
                Me.btnTerms.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnTerms.SuperTip.Items.Add("F5")
                Me.btnPriceLevel.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnPriceLevel.SuperTip.Items.Add("F6")
                Me.btnPPDTax.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnPPDTax.SuperTip.Items.Add("F7")
                Me.btnPage4.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnPage4.SuperTip.Items.Add("F8")
                Me.btnPage5.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnPage5.SuperTip.Items.Add("F9")
                Me.btnClose.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnClose.SuperTip.Items.Add("Esc")
                Me.btnPage6.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnPage6.SuperTip.Items.Add("F10")
                Me.btnSave.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnSave.SuperTip.Items.Add("Ctrl+S")
                Me.btnUndo.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnUndo.SuperTip.Items.Add("Ctrl+Z")
                Me.btnHelp.SuperTip = New DevExpress.Utils.SuperToolTip()
                Me.btnHelp.SuperTip.Items.Add("F1")
            End If
            ' Any value other than "Y" hides only Save. Undo and the combo editors keep whatever
            ' state the designer gave them.
            If objConfiguration.SaveConfigSettings <> "Y" Then
                Me.btnSave.Visibility = BarItemVisibility.Never
            Else
                Me.btnSave.Visibility = BarItemVisibility.Always
                Me.btnUndo.Visibility = BarItemVisibility.Always
                ' Shows the first editor button of each of the twelve page-1 combo boxes and
                ' clears ReadOnly, so values can be picked and typed only when saving is allowed.
                Me.cboPage1_01.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_01.Properties.ReadOnly = False
                Me.cboPage1_02.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_02.Properties.ReadOnly = False
                Me.cboPage1_03.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_03.Properties.ReadOnly = False
                Me.cboPage1_04.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_04.Properties.ReadOnly = False
                Me.cboPage1_05.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_05.Properties.ReadOnly = False
                Me.cboPage1_06.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_06.Properties.ReadOnly = False
                Me.cboPage1_07.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_07.Properties.ReadOnly = False
                Me.cboPage1_08.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_08.Properties.ReadOnly = False
                Me.cboPage1_09.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_09.Properties.ReadOnly = False
                Me.cboPage1_10.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_10.Properties.ReadOnly = False
                Me.cboPage1_11.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_11.Properties.ReadOnly = False
                Me.cboPage1_12.Properties.Buttons.Item(0).Visible = True
                Me.cboPage1_12.Properties.ReadOnly = False

            End If
            Me.MemoEdit1.Properties.MaxLength = 400
            Me.Text = "Change TicketControl - Page 1"
            ' Binding comes last, after the editors are unlocked and the memo limit is set.
            BindData_1()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Change Ticket Control: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + Me.FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Saves only after the user confirms. Choosing No leaves the data untouched.
    ''' </summary>
    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            If MessageBox.Show("Are you sure this information is correct?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                UpdateData()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Change Ticket Control: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + Me.FindLineNumber(ex))
        End Try
    End Sub

 
    ''' <summary>
    ''' Opens the "ettckctl.htm" topic of the help file in HelpFiles under the startup folder. A
    ''' failure here is only logged, with no message box.
    ''' </summary>
    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            Help.ShowHelp(Me, Application.StartupPath + "\HelpFiles\ETHelp.chm", "ettckctl.htm")
        Catch ex As Exception
            Me.WriteLog("Change Ticket Control: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + Me.FindLineNumber(ex))

        End Try

    End Sub

  
    ''' <summary>
    ''' Switches to page 5, whose tab is pge8 rather than a page-5 name.
    ''' </summary>
    Private Sub btnPage5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage5.ItemClick

        Try
           
            Me.Text = "Change TicketControl - Page 5"
            ' When saving is allowed, Save/Undo are shown, the six page-5 combos are unlocked, and
            ' UpdateData runs. Because this happens before the tab changes and BindData_5 runs,
            ' UpdateData works while the previous page is still selected.
            If objConfiguration.SaveConfigSettings = Microsoft.VisualBasic.Trim("Y") Then
                Me.btnSave.Visibility = BarItemVisibility.Always
                Me.btnUndo.Visibility = BarItemVisibility.Always
                Me.cboPage5_01.Properties.Buttons.Item(0).Visible = True
                Me.cboPage5_01.Properties.ReadOnly = False
                Me.cboPage5_02.Properties.Buttons.Item(0).Visible = True
                Me.cboPage5_02.Properties.ReadOnly = False
                Me.cboPage5_03.Properties.Buttons.Item(0).Visible = True
                Me.cboPage5_03.Properties.ReadOnly = False
                Me.cboPage5_04.Properties.Buttons.Item(0).Visible = True
                Me.cboPage5_04.Properties.ReadOnly = False
                Me.cboPage5_05.Properties.Buttons.Item(0).Visible = True
                Me.cboPage5_05.Properties.ReadOnly = False
                Me.cboPage5_06.Properties.Buttons.Item(0).Visible = True
                Me.cboPage5_06.Properties.ReadOnly = False
                UpdateData()
            End If
            ' Choosing the tab before BindData_5 means the page-5 controls are on screen when they
            ' are filled.
            Me.tabChangeTicket.SelectedTabPage = pge8
            BindData_5()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Change Ticket Control: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + Me.FindLineNumber(ex))
        End Try
    End Sub

  
    ''' <summary>
    ''' Switches to page 6 (tab pge9), in the same order as the page-5 handler: unlock and
    ''' UpdateData when saving is allowed, then select the tab, then bind.
    ''' </summary>
    Private Sub btnPage6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage6.ItemClick
        Try
            Me.Text = "Change TicketControl - Page 6"
            If objConfiguration.SaveConfigSettings = Microsoft.VisualBasic.Trim("Y") Then
                Me.btnSave.Visibility = BarItemVisibility.Always
                Me.btnUndo.Visibility = BarItemVisibility.Always
                ' Unlocks all seven page-6 combos, 01 to 07. Combo 07 is simply listed before 06.
                Me.cboPage6_01.Properties.Buttons.Item(0).Visible = True
                Me.cboPage6_01.Properties.ReadOnly = False
                Me.cboPage6_02.Properties.Buttons.Item(0).Visible = True
                Me.cboPage6_02.Properties.ReadOnly = False
                Me.cboPage6_03.Properties.Buttons.Item(0).Visible = True
                Me.cboPage6_03.Properties.ReadOnly = False
                Me.cboPage6_04.Properties.Buttons.Item(0).Visible = True
                Me.cboPage6_04.Properties.ReadOnly = False
                Me.cboPage6_05.Properties.Buttons.Item(0).Visible = True
                Me.cboPage6_05.Properties.ReadOnly = False
                Me.cboPage6_07.Properties.Buttons.Item(0).Visible = True
                Me.cboPage6_07.Properties.ReadOnly = False
                Me.cboPage6_06.Properties.Buttons.Item(0).Visible = True
                Me.cboPage6_06.Properties.ReadOnly = False
                UpdateData()
            End If
            Me.tabChangeTicket.SelectedTabPage = pge9
            BindData_6()
           
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Change Ticket Control: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + Me.FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the log for WriteLog and stores it in the shared fileStream and streamWriter fields.
    ''' Each call must be followed by CloseFile, or the next OpenFile leaves the earlier stream
    ''' open.
    ''' </summary>
    Public Sub OpenFile()
        Dim FILE_NAME As String

        Try
            ' Creates the ETLogs folder next to the program if it is missing, so the FileStream
            ' below has a folder to write into.
            If Directory.Exists(System.Windows.Forms.Application.StartupPath + "\ETLogs") = False Then
                Directory.CreateDirectory(System.Windows.Forms.Application.StartupPath + "\ETLogs")
            End If
            ' Names one log file per day from the short date. Slashes become underscores so the
            ' date can sit in a file name, giving ETLogs-<date>.log. The date text follows the
            ' current culture's short date format.
            FILE_NAME = Application.StartupPath + "\ETLogs\ETLogs-" + Replace(Now.ToShortDateString.Trim, "/", "_") + ".log"
            ' An existing daily file is opened for append, so entries pile up through the day. A
            ' missing one is created.
            If File.Exists(FILE_NAME) = True Then
                fileStream = New FileStream(FILE_NAME, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(FILE_NAME, FileMode.Create, FileAccess.Write)
            End If

            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Writes one log entry: a timestamp, two spaces and the text, followed by a dashed line that
    ''' separates entries. The file is opened and closed on every call, so nothing stays open
    ''' between entries.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            ' DateTime.Now joined with "+" is turned into text in the current culture's format.
            streamWriter.WriteLine(DateTime.Now + "  " + strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' Closes the writer first so its buffered lines reach the file, then closes the underlying
    ''' stream.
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
    ''' Returns the line number of an exception's outermost recorded frame as text. The catch blocks
    ''' in this file add it to the log entry.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Dim intLineNumber As Integer
        Dim st As System.Diagnostics.StackTrace
        Dim sf As StackFrame
        Try
            ' Passing True asks for file and line details. These exist only when debug symbols are
            ' present, and without them GetFileLineNumber gives 0.
            st = New StackTrace(ex1, True)
            ' The last frame in an exception's trace is the outermost method it passed through.
            ' For an exception thrown in the same method that catches it, this is that method's
            ' own frame.
            sf = st.GetFrame(st.FrameCount - 1)
            intLineNumber = sf.GetFileLineNumber()
            Return Convert.ToString(intLineNumber)
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function
End Class
