' Lets the user set a new billing date and odometer reading, checks them against the stored
' configuration, saves them, and can then record a meter totalizer reading for the new period. A
' save runs btnSave_ItemClick_1, then UpdateData, then one capture routine picked by
' Startup.objConfiguration.MeterType. Every capture routine ends by passing the two totalizer
' strings to objclsInvoice.InsertInvoiceMeterRecordBED. For serial meters a routine writes a
' command to MSComm1 and waits; MSComm1_OnComm stores the reply in strSmartlinkInput,
' strReturnValue or cls8000.strReturnValue, and the routine (or PollCommDevice) parses it at fixed
' character positions. Errors go to two daily log files through the shared fileStream and
' streamWriter, which each write opens and closes again.
Imports Energy_Trac.Startup
Imports RenroRia.clsMeterInterface

''' <summary>
''' Instance fields hold the latest totalizer text and the invoice object. Shared fields hold the
''' LCP02 port settings and the log handles, so every open instance of the form uses the same
''' copies.
''' </summary>
Public Class BillingDateOdometer
    ''' <summary>
    ''' Meter 1 totalizer text that the capture routines fill and pass to
    ''' InsertInvoiceMeterRecordBED. It starts as "0.0" and is kept from one capture to the next
    ''' within the same form instance, so a routine that does not overwrite it stores the earlier
    ''' value.
    ''' </summary>
    Private strTotalizerReading1 As String = "0.0"
    ''' <summary>
    ''' Meter 2 counterpart of strTotalizerReading1. The manual routine sets it to 0 when only one
    ''' meter is configured.
    ''' </summary>
    Private strTotalizerReading2 As String = "0.0"
    ''' <summary>
    ''' Raw reply for MeterType 1, written only by MSComm1_OnComm. Event 2 stores the port input
    ''' with line feeds, carriage returns and "|" removed, and every other handled event stores
    ''' "Z*". CreateMeterReading reads fixed positions 30 and 46 from it.
    ''' </summary>
    Private strSmartlinkInput As String = ""
    ''' <summary>
    ''' Holds the result of LCP02Open and LCP02Close. CaptureLCRReading goes on after an open that
    ''' returns 0 or 95 and treats any other value as a failure.
    ''' </summary>
    Public Shared bytReturnStatus As Byte
    Public Shared bytTxTo As Byte
    Public Shared bytPID As Byte
    ''' <summary>
    ''' bytBaudRateIX, bytTxEnable, intTimeOut, bytRetries, bytHostNode, bytMinDevice and
    ''' bytMaxDevice are assigned only in CaptureLCRReading, right before LCP02Open is called.
    ''' </summary>
    Public Shared bytBaudRateIX As Byte
    Public Shared bytTxEnable As Byte
    Public Shared intTimeOut As Integer
    Public Shared bytRetries As Byte
    Public Shared bytHostNode As Byte
    Public Shared bytMaxDevice As Byte
    Public Shared bytMinDevice As Byte
    Public Shared bytNumDevices As Byte
    ''' <summary>
    ''' VB array bounds are inclusive, so these buffers hold 16, 6 and 11 bytes. StringToASCIIZ
    ''' fills the first two, and LCP02Open receives element 1 of bytDeviceList.
    ''' </summary>
    Public Shared bytHostName(15) As Byte
    Public Shared bytPortName(5) As Byte
    Public Shared bytDeviceList(10) As Byte
    ''' <summary>
    ''' Log handles shared by OpenFile/CloseFile and OpenFile1/CloseFile1. Each open replaces them,
    ''' so a log write must open, write and close before another write starts, and all form
    ''' instances share this one pair.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    Public Shared streamWriter As System.IO.StreamWriter
    ''' <summary>
    ''' Passed as the error-text argument to the configuration and invoice calls. Its contents are
    ''' shown or thrown when one of those calls returns False.
    ''' </summary>
    Private strErrMsg As String = ""
    ''' <summary>
    ''' Created with the form and disposed in FormClosing. Every capture routine writes its meter
    ''' record through it.
    ''' </summary>
    Private objclsInvoice As New RenroRia.clsInvoice

    Private Sub BillingDateOdometer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Me.Close after a save also passes through here, so the invoice object is disposed on
        ' both the save path and the cancel path.
        If Not objclsInvoice Is Nothing Then
            objclsInvoice.Dispose()
        End If
    End Sub
    Private Sub BillingDateOdometer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Application.DoEvents()
        Try
            ' Shortcuts work only when ShowShortCutKey is on, the same flag that makes Load add
            ' key names to the captions. Each key fires the matching bar button's click, so that
            ' button's own checks and prompts still run.
            If Startup.objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.F2 Then btnSave.PerformClick()
                If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
                If e.KeyCode = Keys.F1 Then btnHelp.PerformClick()
                If e.Control Then
                    If e.KeyCode = Keys.Z Then btnUndo.PerformClick()
                End If
                ' Enter is turned into Tab so the user moves to the next field. Exit Sub ends
                ' handling of this key here.
                If e.KeyCode = Keys.Enter Then
                    SendKeys.Send("{TAB}")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub BillingDateOdometer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblCompany.Text = Startup.objConfiguration.prptCoopName
            lblDate.Text = Date.Today.ToString("d")
            lblTime.Text = Date.Now.ToString("hh:mm tt")
            ' Timer1 keeps lblTime current after this first value. The date label is set only here
            ' and in FirstLoad.
            Timer1.Enabled = True
            If Startup.objConfiguration.ShowShortCutKey = True Then
                ' Captions get their shortcut prefix once at load, so they name the same keys that
                ' KeyDown handles under this flag.
                btnSave.Caption = "F2 - " & btnSave.Caption
                btnUndo.Caption = "Ctrl+Z - " & btnUndo.Caption
                btnClose.Caption = "Esc - " & btnClose.Caption
                btnHelp.Caption = "F1 - " & btnHelp.Caption
            End If
            ' FirstLoad fills the date and odometer fields from the stored configuration.
            FirstLoad()
        Catch ex As Exception
            MessageBox.Show("There was an error loading billing date screen. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the editable fields from Startup.objConfiguration, which lets Undo and the refresh
    ''' after a successful save both reset the screen to stored values. The proposed billing date is
    ''' the stored date plus one day, so a stored day D shows D+1. The new odometer starts equal to
    ''' the last one, so leaving it alone passes the smaller-reading check in UpdateData.
    ''' </summary>
    Private Sub FirstLoad()
        Try
            Cursor = Cursors.WaitCursor
            ' ShortDate output follows the current culture, and the later CType conversions parse
            ' the text back with the same culture.
            txtLastUsedBillingDate.Text = FormatDateTime(Startup.objConfiguration.BillingDate, DateFormat.ShortDate)
            dtmNewBillingDate.Text = FormatDateTime(DateAdd(DateInterval.Day, 1, Startup.objConfiguration.BillingDate), DateFormat.ShortDate)
            txtLastUsedOdometerReading.Text = Startup.objConfiguration.OdometerReading
            txtNewOdometerReading.Text = Startup.objConfiguration.OdometerReading
            lblDate.Text = Date.Today.ToString("d")
            lblTime.Text = Date.Now.ToString("hh:mm tt")
            Timer1.Enabled = True
        Catch ex As Exception
            MessageBox.Show("There was an error loading billing date screen. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        Finally
            ' The Finally block restores the cursor on both the normal path and the error path.
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Checks the date field, asks for confirmation, saves through UpdateData, and, when that
    ''' succeeds and MeterReconcilation is "Y", takes one meter reading before closing the form. If
    ''' UpdateData returns False, the buttons are re-enabled so the user can correct the entry.
    ''' </summary>
    Private Sub btnSave_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            Cursor = Cursors.WaitCursor
            ' Blank and non-date entries are rejected before the confirmation prompt, so the user
            ' is never asked to confirm text that cannot be parsed.
            If dtmNewBillingDate.Text = "" Then
                MessageBox.Show("Please enter the new billing date.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                dtmNewBillingDate.Focus()
                Exit Sub
            Else
                If Not IsDate(dtmNewBillingDate.Text) Then
                    MessageBox.Show("The date is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    dtmNewBillingDate.Focus()
                    Exit Sub
                End If
            End If
            ' Answering No returns with the fields as they are. The Finally block would also
            ' restore the cursor.
            If MessageBox.Show("Is the information correct?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                Cursor = Cursors.Default
                Exit Sub
            End If
            ' Save and Undo are disabled while saving, so a second F2 or click cannot start
            ' another save during the meter reads, which pump messages through DoEvents.
            btnSave.Enabled = False
            btnUndo.Enabled = False
            ' Both dates are captured before UpdateData runs because a successful save calls
            ' FirstLoad, which rewrites txtLastUsedBillingDate and dtmNewBillingDate. Reading the
            ' fields afterwards would give the new stored date and its following day instead of
            ' what the user entered.
            Dim lastused As String = txtLastUsedBillingDate.Text.Trim
            Dim lastuseddate As Date = CType(lastused, Date)
            Dim newdate As String = dtmNewBillingDate.Text.Trim
            Dim npzrdetaildate As Date
            Try
                npzrdetaildate = CType(newdate, Date)
            Catch ex As Exception
                MessageBox.Show("Please enter correct billing date!!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End Try

            ' Capture depends on MeterType. Types 1 and 3 read over MSComm1 in CreateMeterReading,
            ' type 4 in CaptureMidcom8000Reading, and type 2 through the LCP02 calls. Type 0 asks
            ' the user, but only when meters are configured and the billing date actually changed.
            ' Any other type saves the date without a meter record. Each capture uses
            ' Startup.objConfiguration.BillingDate, which UpdateData has already set to the new
            ' date.
            If UpdateData() = True Then
                If Startup.objConfiguration.MeterReconcilation.Trim = "Y" Then
                    If Startup.objConfiguration.MeterType = 1 Or Startup.objConfiguration.MeterType = 3 Then
                        CreateMeterReading()
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        CaptureMidcom8000Reading()
                    ElseIf Startup.objConfiguration.MeterType = 0 Then
                        If Startup.objConfiguration.NumberOfMeters <> 0 Then
                            If lastuseddate <> npzrdetaildate Then
                                CaptureManualTotalizerReading()
                            End If
                        End If
                    ElseIf Startup.objConfiguration.MeterType = 2 Then
                        CaptureLCRReading()
                    End If
                End If
                ' The form closes after a successful save whether or not the capture stored a
                ' record. The capture routines only log their own failures and return nothing to
                ' this handler.
                Me.Close()
            Else
                btnSave.Enabled = True
                btnUndo.Enabled = True
            End If
            Exit Sub
        Catch ex As Exception
            MessageBox.Show("There was an error while saving billing details.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only after the odometer and date pass every check and UpdateBillDateOdometer
    ''' succeeds. Each rejection shows a message, focuses the field concerned and returns False. The
    ''' checks run in this order: numeric odometer, parseable date, the same-day rule, not earlier
    ''' than the last date, confirmation of a smaller odometer, the 14-day window, then a prompt
    ''' when the date differs from today.
    ''' </summary>
    Private Function UpdateData() As Boolean
        Try
            Dim BdstartDate As Date
            Dim BdEndDate As Date
            If Not IsNumeric(txtNewOdometerReading.Text) Then
                MessageBox.Show("The odometer reading is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtNewOdometerReading.Focus()
                Return False
            End If
            ' Backslashes are turned into slashes before parsing, so an entry typed with backslash
            ' separators can still be read as a date.
            dtmNewBillingDate.Text = Replace(dtmNewBillingDate.Text, "\", "/", 1, -1, CompareMethod.Text)
            Dim npzrdetaildate As New Date
            Try
                npzrdetaildate = CType(dtmNewBillingDate.Text, Date)
            Catch ex As Exception
                MessageBox.Show("The date is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                dtmNewBillingDate.Focus()
                Return False
            End Try
            Dim lastused As String = txtLastUsedBillingDate.Text.Trim
            BdstartDate = CType(lastused, Date)
            Dim newdate As String = dtmNewBillingDate.Text.Trim
            BdEndDate = CType(newdate, Date)
            ' Repeating the last billing date is refused only when BeginDay is "F" and EndDay is
            ' "T". With any other flag pair the same date is accepted, as long as it passes the
            ' other checks.
            If Startup.objConfiguration.BeginDay = "F" And Startup.objConfiguration.EndDay = "T" Then
                If BdstartDate = BdEndDate Then
                    MessageBox.Show("The date entered is the same as the previously used billing date. Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    dtmNewBillingDate.Focus()
                    Return False
                End If
            End If
            ' A new date earlier than the last used date is rejected whatever the day flags are.
            If BdstartDate > BdEndDate Then
                MessageBox.Show("The date entered is the previous than the previously used billing date. Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                dtmNewBillingDate.Focus()
                Return False
            End If
            ' A lower odometer is allowed after confirmation. Answering No clears the field so the
            ' user must type a new reading. Example: last 1200 and new 1150 prompts, while new
            ' 1200 passes without a prompt.
            If CDbl(txtLastUsedOdometerReading.Text.Trim) > CDbl(txtNewOdometerReading.Text.Trim) Then
                If MessageBox.Show("The odometer reading entered is smaller than the previously entered odometer reading. Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                    txtNewOdometerReading.Focus()
                    txtNewOdometerReading.Text = String.Empty
                    Return False
                End If
            End If
            Dim startDate As Date = Startup.objConfiguration.BillingDate
            If Startup.objConfiguration.BeginDay = "F" And Startup.objConfiguration.EndDay = "T" Then
                If Startup.objConfiguration.BillingDate = CType(dtmNewBillingDate.Text, Date) Then
                    MessageBox.Show("The date entered is the same as the previously used billing date. Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    dtmNewBillingDate.Focus()
                    Return False
                End If
            End If
            ' The new date must lie within 14 days either side of the stored billing date, ends
            ' included. DateDiff counts whole days from startDate to the entry, so with stored day
            ' D, both D+14 and D-14 pass while D+15 and D-15 are rejected.
            If DateDiff(DateInterval.Day, startDate, CType(dtmNewBillingDate.Text, Date)) < -14 Or DateDiff(DateInterval.Day, startDate, CType(dtmNewBillingDate.Text, Date)) > 14 Then
                MessageBox.Show("The date is out of range, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                dtmNewBillingDate.Focus()
                Return False
            End If
            ' Any date other than today's system date goes through only when the user answers Yes.
            If CType(dtmNewBillingDate.Text, Date) <> Date.Today Then
                If MessageBox.Show("The date you entered does not match the system date. " & vbNewLine & "Do you want to keep the date you entered?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                    dtmNewBillingDate.Focus()
                    Return False
                End If
            End If
            ' The parsed date is stored as a short date string. If this call fails, nothing in
            ' memory has changed yet and the screen keeps the user's entries.
            If Not Startup.objConfiguration.UpdateBillDateOdometer(npzrdetaildate.ToShortDateString(), txtNewOdometerReading.Text, strErrMsg) Then
                MessageBox.Show("An error has occurred updating billing date/odometer data. " & strErrMsg, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            ' The in-memory configuration changes only after the stored update succeeds. The date
            ' goes through ShortDate formatting and back, which drops any time part.
            Startup.objConfiguration.OdometerReading = Trim(txtNewOdometerReading.Text)
            Startup.objConfiguration.BillingDate = CType(FormatDateTime(CType(dtmNewBillingDate.Text, Date), DateFormat.ShortDate), Date)
            ' A failure here shows a message but does not undo the saved date and odometer, and
            ' UpdateData still returns True. On success, FirstLoad reloads the screen from the new
            ' values.
            If Not Startup.objConfiguration.UpdateBeginEndDayFlags(strErrMsg) Then
                MessageBox.Show("An error has occurred updating the begin/end day flags data. " & strErrMsg, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Me.FirstLoad()
            End If
            ' These flags are set to "T" and "F" on both branches, so the same-date checks above,
            ' which need BeginDay "F" and EndDay "T", do not apply to another save in this session
            ' unless the flags are changed elsewhere.
            Startup.objConfiguration.BeginDay = "T"
            Startup.objConfiguration.EndDay = "F"


            Return True
        Catch ex As Exception
            ' Any unexpected exception, such as a last-used date or odometer text that does not
            ' convert, ends up here and counts as a failed save.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Discards edits by reloading the stored values through FirstLoad. Nothing is written.
    ''' </summary>
    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        Cursor = Cursors.WaitCursor
        FirstLoad()
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Closes without saving only after a Yes. FormClosing still disposes objclsInvoice on this
    ''' path.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Cursor = Cursors.WaitCursor
        If MessageBox.Show("You have chosen to close the form without saving. Is this what you want to do?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Moves the proposed billing date back one day. An empty field is refused, and text that does
    ''' not parse as a date goes to the outer handler. AddDays fails only at the lower limit of
    ''' Date, and in that case the field is left unchanged. The Date is written back to Text through
    ''' VB's implicit conversion, which uses the current culture's format.
    ''' </summary>
    Private Sub btnDayPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDayPrevious.Click
        Dim strMsgHead As String = ""
        Try
            If dtmNewBillingDate.Text = "" Then
                MessageBox.Show("Please enter the new billing date.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                dtmNewBillingDate.Focus()
                Exit Sub
            End If
            Dim dtDate As Date = CType(dtmNewBillingDate.Text.ToString.Trim, Date)
            Dim yester As Date
            Try
                yester = dtDate.AddDays(-1)
            Catch er As Exception
                Exit Sub
            End Try
            dtmNewBillingDate.Text = yester
            dtmNewBillingDate.Text = yester
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Works like btnDayPrevious but moves one day forward. At the upper limit of Date, AddDays
    ''' fails and the field stays unchanged.
    ''' </summary>
    Private Sub btnDayNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDayNext.Click
        Try
            If dtmNewBillingDate.Text = "" Then
                MessageBox.Show("Please enter the new billing date.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                dtmNewBillingDate.Focus()
                Exit Sub
            End If
            Dim dtDate As Date = CType(dtmNewBillingDate.Text.ToString.Trim, Date)
            Dim yester As Date
            Try
                yester = dtDate.AddDays(1)
            Catch er As Exception
                Exit Sub
            End Try
            dtmNewBillingDate.Text = yester
            dtmNewBillingDate.Text = yester
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Updates only the time label, using a 12-hour clock with an AM/PM marker.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = Date.Now.ToString("hh:mm tt")
    End Sub
    ''' <summary>
    ''' Opens the help file in the HelpFiles folder under the application folder, at the topic for
    ''' this screen. F1 reaches it through KeyDown.
    ''' </summary>
    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etdate_odometer_set.htm")
    End Sub

#Region "new code"
    ''' <summary>
    ''' Reads both totalizers for MeterType 1 or 3 over MSComm1 at 9600 baud, no parity, 8 data bits
    ''' and 1 stop bit, and stores them through InsertInvoiceMeterRecordBED. RThreshold 1 makes the
    ''' control raise OnComm as soon as one character is waiting, and MSComm1_OnComm puts the reply
    ''' where this routine reads it. Failures are only logged, so the caller still closes the form.
    ''' </summary>
    Private Sub CreateMeterReading()
        Try

            MSComm1.Settings = "9600,N,8,1"
            MSComm1.RThreshold = 1
            If Not MSComm1.PortOpen Then MSComm1.PortOpen = True

            Dim i As Integer
            If Startup.objConfiguration.MeterType = 1 Then
                ' Type 1 sends "T" up to six times. After each send it waits and lets OnComm run,
                ' and it stops once strSmartlinkInput holds text from position 30 on. A "Z*"
                ' stored by a non-data event is too short to reach position 30, so it counts as no
                ' reply and another "T" is sent.
                For i = 0 To 5
                    Try
                        Me.WriteLog(DateTime.Now & ": sending the T command.It is used to get totalizer value.") : CloseFile()
                        MSComm1.Output = Chr(84) 'T
                    Catch ex As Exception
                        Me.WriteLog(DateTime.Now & ":" & ex.Message) : CloseFile()
                    End Try
                    RenroRia.clsMeterInterface.FakeSleep(3)
                    Application.DoEvents()
                    If Mid(strSmartlinkInput, 30, 8) <> "" Then
                        Exit For
                    End If
                Next
                ' One more wait lets the rest of a reply arrive before the final check, so a reply
                ' that was still short when the loop ended gets another chance.
                RenroRia.clsMeterInterface.FakeSleep(3)
                Application.DoEvents()
                If Mid(strSmartlinkInput, 30, 8) = "" Then
                    MessageBox.Show("Meter Communication failed, please check connections and try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
                WriteLog(DateTime.Now & ": T command Output : " & strSmartlinkInput)
                ' Meter 1 is characters 30 to 37 and meter 2 is characters 46 to 53 of the
                ' stripped reply, both in tenths. Example: "00123456" gives 123456 / 10 = 12345.6,
                ' formatted with one decimal and no digit grouping as "12345.6".
                strTotalizerReading1 = Mid(strSmartlinkInput, 30, 8)
                If Not strTotalizerReading1 Is Nothing Then
                    If strTotalizerReading1 <> "" Then
                        strTotalizerReading1 = FormatNumber(CDbl(strTotalizerReading1) / 10, 1, TriState.False, TriState.False, TriState.False)
                    End If
                End If

                strTotalizerReading2 = Mid(strSmartlinkInput, 46, 8)
                If Not strTotalizerReading2 Is Nothing Then
                    If strTotalizerReading2 <> "" Then
                        strTotalizerReading2 = FormatNumber(CDbl(strTotalizerReading2) / 10, 1, TriState.False, TriState.False, TriState.False)
                    End If
                End If

                ' Nothing or empty readings become 0 before the insert. A reply long enough for
                ' meter 1 but too short for meter 2 therefore stores meter 2 as 0.
                If strTotalizerReading1 Is Nothing Then strTotalizerReading1 = 0
                If strTotalizerReading2 Is Nothing Then strTotalizerReading2 = 0
                If strTotalizerReading1 = "" Then strTotalizerReading1 = 0
                If strTotalizerReading2 = "" Then strTotalizerReading2 = 0
                ' The record time comes from Hour and Minute of Now, each padded to two digits on
                ' a 24-hour clock, so 9:05 PM gives "21:05". Type 1 passes no truck or driver
                ' value. A False result raises its error text so the outer Catch logs it.
                If Not objclsInvoice.InsertInvoiceMeterRecordBED(CType(Startup.objConfiguration.BillingDate, String), 0.0, 0.0, strTotalizerReading1, "", "", "", Startup.objConfiguration.MeterType, "", "", "BD", "", 0, 0, strTotalizerReading2, "", Hour(Now).ToString.Trim.PadLeft(2, "0") & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"), "", strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
            End If
            ' Type 3 reads each meter separately. The two-byte command ending in 2 is sent before
            ' the first reading and the one ending in 3 before the second, and each is followed by
            ' "T" and a PollCommDevice wait on strReturnValue.
            If Startup.objConfiguration.MeterType = 3 Then
                Try
                    MSComm1.Output = Chr(31) & Chr(2)
                Catch ex As Exception
                    WriteLog(ex.Message) : CloseFile()
                End Try

                Threading.Thread.Sleep(1000)

                ' Sends "T" up to six times. After each send, PollCommDevice waits for OnComm to
                ' fill strReturnValue, and the loop stops once the reply reaches character 71.
                For i = 0 To 5
                    Try
                        Me.WriteLog(DateTime.Now & ": sending the T command.It is used to get totalizer value.") : CloseFile()

                        MSComm1.Output = Chr(84) 'T
                    Catch ex As Exception
                        Me.WriteLog(DateTime.Now & ":" & ex.Message) : CloseFile()
                    End Try
                    Threading.Thread.Sleep(1000)
                    Application.DoEvents()


                    PollCommDevice(MSComm1)

                    If Mid(strReturnValue, 71, 10) <> "" Then
                        Exit For
                    End If
                Next
                If Mid(strReturnValue, 71, 10) = "" Then
                    MessageBox.Show("Meter Communication failed, please check connections and try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                WriteLog(DateTime.Now & ": " & Convert.ToString(strReturnValue))
                CloseFile()
                ' Fields are read at fixed positions of the raw reply: characters 30 to 33 into
                ' strTruckNumber1, 36 to 39 into strDriverNumber1, and 70 to 77 into the meter 1
                ' totalizer.
                strTruckNumber1 = Mid(strReturnValue, 30, 4)
                strDriverNumber1 = Mid(strReturnValue, 36, 4)
                strTotalizerReading1 = Mid(strReturnValue, 70, 8)
                ' The field is in hundredths: one leading "0" is removed before dividing by 100.
                ' "01234560" becomes "1234560", then 12345.6.
                If Mid(strTotalizerReading1, 1, 1) = "0" Then strTotalizerReading1 = Mid(strTotalizerReading1, 2)
                strTotalizerReading1 = Val(strTotalizerReading1) / 100

                Application.DoEvents()
                Threading.Thread.Sleep(1000)
                Try
                    ' A connection error on this send is shown to the user as well as logged. The
                    ' other sends in this routine only log.
                    MSComm1.Output = Chr(31) & Chr(3)
                Catch ex As Exception
                    MessageBox.Show("Connection: " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    WriteLog(DateTime.Now & ":" & ex.Message) : CloseFile()
                End Try


                Threading.Thread.Sleep(1000)
                Try

                    Me.WriteLog(DateTime.Now & ": sending the T command.It is used to get totalizer value.") : CloseFile()

                    MSComm1.Output = Chr(84) 'T
                Catch ex As Exception
                    WriteLog(DateTime.Now & ":" & ex.Message) : CloseFile()
                End Try
                Threading.Thread.Sleep(1000)
                Application.DoEvents()


                ' The second reading comes from a single send and poll with no retry. A short
                ' reply leaves the Mid results empty, and Val of an empty string gives 0.
                PollCommDevice(MSComm1)

                WriteLog(DateTime.Now & ": " & Convert.ToString(strReturnValue))
                CloseFile()
                strTruckNumber1 = Mid(strReturnValue, 30, 4)
                strDriverNumber1 = Mid(strReturnValue, 36, 4)
                ' Parsed like meter 1: one leading zero is dropped, then the value is divided by
                ' 100.
                strTotalizerReading2 = Mid(strReturnValue, 70, 8)
                If Mid(strTotalizerReading2, 1, 1) = "0" Then strTotalizerReading2 = Mid(strTotalizerReading2, 2)
                strTotalizerReading2 = Val(strTotalizerReading2) / 100

                If strTotalizerReading1 Is Nothing Then strTotalizerReading1 = 0
                If strTotalizerReading2 Is Nothing Then strTotalizerReading2 = 0
                If strTotalizerReading1 = "" Then strTotalizerReading1 = 0
                If strTotalizerReading2 = "" Then strTotalizerReading2 = 0
                ' Type 3 is the only capture that passes both truck and driver values. Both come
                ' from the second reply, which overwrote the values taken from the first.
                If Not objclsInvoice.InsertInvoiceMeterRecordBED(CType(Startup.objConfiguration.BillingDate, String), 0.0, 0.0, strTotalizerReading1, "", strTruckNumber1.Trim, strDriverNumber1.Trim, Startup.objConfiguration.MeterType, "", "", "BD", "", 0, 0, strTotalizerReading2, "", Hour(Now).ToString.Trim.PadLeft(2, "0") & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"), "", strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If
            End If

            ' Reached only at the end of the normal path. The earlier Exit Sub and the Catch both
            ' return before this line.
            MSComm1.PortOpen = False

        Catch ex As Exception


            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Waits up to about five seconds, checking every 100 ms while pumping messages, for
    ''' MSComm1_OnComm to put a reply in strReturnValue, and returns once one arrives. When
    ''' boolStatusRequest is True it rewrites the reply as space-separated 8-bit binary text, reads
    ''' status bits from the first byte and builds current readings from the next four. Otherwise
    ''' the reply is left as it is for the caller. It also maintains the per-meter reading arrays
    ''' arrECountMeterReading1 and arrECountMeterReading2.
    ''' </summary>
    Private Sub PollCommDevice(ByVal comPort As Object)
        Dim intCounter As Integer = 0
        Dim intDecimal As Integer

        Dim strStatus(6) As String
        Dim strTotalizer1 As String = "0"
        Dim strTotalizer2 As String = "0"
        Dim strTruckNo As String = "0"
        Dim strDriverNo As String = "0"
        Dim strTempTotalizer As String = ""
        Dim intByteCounter As Short
        Dim intStatusCounter As Short

        Try
            Do
                ' A cancelled read ends at once only after both meters are marked finished. Until
                ' then, polling continues even though boolCancelRead is set.
                If boolCancelRead = True Then
                    If boolMeter1Finished And boolMeter2Finished Then Exit Do
                End If

                ' A reply of exactly "Z*" is replaced by thirteen zeros and polling stops.
                If strReturnValue = "Z*" Then
                    strReturnValue = "0000000000000"
                    Exit Do
                End If

                If strReturnValue.Trim <> "" Then
                    If boolStatusRequest = True Then
                        ' Clears all seven status slots (index 0 to 6), so bytes from a longer
                        ' earlier reply cannot remain when this reply is shorter.
                        For intByteCounter = 0 To strStatus.Length - 1
                            strStatus(intByteCounter) = ""
                        Next intByteCounter

                        'Cycle through return buffer to eliminate status start byte
                        For intByteCounter = 1 To Len(strReturnValue)
                            'Returned data is ASCII string from MSCOMM1.
                            'Convert to Decimal values
                            If intByteCounter > strStatus.Length Then Exit For

                            ' Each character becomes its code through a hex literal string
                            ' converted back to Integer, then an 8-character binary string.
                            ' Example: "A" has code 65, "&H41" gives 65, and the slot holds
                            ' "01000001". At most seven characters are converted. Mid position 1
                            ' of a slot is the most significant bit.
                            intDecimal = "&H" & Hex(Asc(Mid(strReturnValue, intByteCounter, 1)))

                            strStatus(intByteCounter - 1) = Convert.ToString(intDecimal, 2).PadLeft(8, "0")
                        Next intByteCounter
                        ' Only slots 0 to 5 are written to the log. Slot 6 is converted but not
                        ' logged.
                        WriteLog(DateTime.Now & " J Result: " & strStatus(0) & " " & strStatus(1) & " " & strStatus(2) & " " & strStatus(3) & " " & strStatus(4) & " " & strStatus(5))
                        CloseFile()
                        'Reset global return string
                        strReturnValue = ""

                        'Rebuild original string from status byte array
                        For intStatusCounter = 0 To strStatus.Length - 1
                            ' strReturnValue is rebuilt from the binary slots, each with a leading
                            ' space, so after a status request the caller sees text like "
                            ' 01000001 00010010" instead of the raw bytes. Every pass of this loop
                            ' also re-derives the combined reading from the slots parsed so far.
                            strReturnValue = strReturnValue & " " & strStatus(intStatusCounter)
                            'Get current meter readings from status data
                            'Import data for each meter separately depending on which meter data has been returned
                            'Check if ECOUNT meter 1 has been programmed and polling is active on that meter 
                            'and Return status meter has been read
                            If intStatusCounter = 0 Then
                                ' Slot 0 carries status bits for meter 1. Position 2 equal to "0"
                                ' clears boolResetFlag1, and position 5 equal to "1" marks a
                                ' delivery as started. With boolMeter1Preset, positions 3 = 1, 4 =
                                ' 0 and 5 = 0 stop polling and record the reading. Without it, a
                                ' started delivery whose position 5 returns to "0" records the
                                ' reading. Once the reset flag is clear, position 2 equal to "1"
                                ' marks meter 1 finished and records the reading.
                                If boolMeter1Active = True Then
                                    'Incoming data may is not always preset data
                                    If boolResetFlag1 = True And Mid(strStatus(intStatusCounter), 2, 1) = "0" Then
                                        'If CLEAR has been received successfully, half sends will return '0' in byte 2 
                                        'Loading of new preset data should start now
                                        boolResetFlag1 = False
                                    End If
                                    If boolECountMeter1DelStarted = False And Mid(strStatus(intStatusCounter), 5, 1) = "1" Then
                                        'If delivery is currently in process, update bool flag
                                        boolECountMeter1DelStarted = True
                                    End If

                                    If boolMeter1Preset = True Then
                                        'Check if new status returned represents new delivery preset data
                                        'If so, update array of data with extra data (if not equal to previous data returned)
                                        'Otherwise, update array of data if data has changed since previous status returned
                                        If CDbl(Mid(strStatus(intStatusCounter), 4, 1)) = 0 And CDbl(Mid(strStatus(intStatusCounter), 3, 1)) = 1 And CDbl(Mid(strStatus(intStatusCounter), 5, 1)) = 0 Then
                                            'Delivery information has been received and is active
                                            'continue reading until delivery is reset

                                            'Stop polling once meter status has returned preset data
                                            boolCancelRead = True
                                            ' Recording puts strCurrentReading1 into columns 1 and
                                            ' 2 of the next row of arrECountMeterReading1,
                                            ' skipping zero readings and readings equal to the
                                            ' previous row. Example: if the last row holds
                                            ' "12345.6", the same value adds nothing, while
                                            ' "12350.1" fills row intECountMeter1Row and advances
                                            ' the counter. Slot 0 is handled before the totalizer
                                            ' slots, so the reading used here is the one left by
                                            ' the previous poll.
                                            If intECountMeter1Row = 0 And arrECountMeterReading1(0, 1) = "" And arrECountMeterReading1(0, 2) = "" Then
                                                'First data returned
                                                'Initialize array with current meter reading
                                                If strCurrentReading1 <> 0.0 And strCurrentReading1 <> 0.0 Then
                                                    'Initialize array with current meter reading
                                                    arrECountMeterReading1(0, 1) = strCurrentReading1
                                                    arrECountMeterReading1(0, 2) = strCurrentReading1
                                                    intECountMeter1Row += 1
                                                End If
                                            ElseIf arrECountMeterReading1(intECountMeter1Row - 1, 1) <> strCurrentReading1 Or arrECountMeterReading1(intECountMeter1Row - 1, 2) <> strCurrentReading1 Then
                                                If strCurrentReading1 <> 0.0 And strCurrentReading1 <> 0.0 Then
                                                    'Initialize array with current meter reading
                                                    arrECountMeterReading1(intECountMeter1Row, 1) = strCurrentReading1
                                                    arrECountMeterReading1(intECountMeter1Row, 2) = strCurrentReading1
                                                    intECountMeter1Row += 1
                                                End If
                                            End If
                                            ' Leaving the Do loop here also skips slots 1 to 5, so
                                            ' the readings are not refreshed on this pass.
                                            Exit Do
                                        End If
                                    Else
                                        'Update array of data if data has changed since previous status returned
                                        If boolECountMeter1DelStarted = True Then
                                            'Delivery is currently in process (from ECOUNT software, one delivery start byte is lost)
                                            If Mid(strStatus(intStatusCounter), 5, 1) = "0" Then
                                                'Active delivery has been stopped, update bool flag
                                                If Not strCurrentReading1 Is Nothing And strCurrentReading1.Trim <> "" Then
                                                    If strCurrentReading1 <> 0.0 And strCurrentReading1 <> 0.0 Then
                                                        ' Uses the same append rule as the preset branch,
                                                        ' applied when a started delivery stops and a
                                                        ' non-empty reading is available.
                                                        If intECountMeter1Row = 0 And arrECountMeterReading1(0, 1) = "" And arrECountMeterReading1(0, 2) = "" Then
                                                            'First data returned
                                                            'Initialize array with current meter reading
                                                            If strCurrentReading1 <> 0.0 And strCurrentReading1 <> 0.0 Then
                                                                'Initialize array with current meter reading
                                                                arrECountMeterReading1(0, 1) = strCurrentReading1
                                                                arrECountMeterReading1(0, 2) = strCurrentReading1
                                                                intECountMeter1Row += 1
                                                            End If
                                                        ElseIf arrECountMeterReading1(intECountMeter1Row - 1, 1) <> strCurrentReading1 Or arrECountMeterReading1(intECountMeter1Row - 1, 2) <> strCurrentReading1 Then
                                                            If strCurrentReading1 <> 0.0 And strCurrentReading1 <> 0.0 Then
                                                                'Initialize array with current meter reading
                                                                arrECountMeterReading1(intECountMeter1Row, 1) = strCurrentReading1
                                                                arrECountMeterReading1(intECountMeter1Row, 2) = strCurrentReading1
                                                                intECountMeter1Row += 1
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                    'Rule out un-preset related status bits
                                    If boolResetFlag1 = False Then
                                        ' Position 2 showing "1" while no reset is pending ends
                                        ' polling and sets boolMeter1Finished. Together with
                                        ' boolMeter2Finished, this makes later calls leave at the
                                        ' top of the loop at once.
                                        If Mid(strStatus(intStatusCounter), 2, 1) = "1" Then
                                            'Meter hasn't been reset, stop polling
                                            boolCancelRead = True
                                            boolMeter1Finished = True
                                            If intECountMeter1Row = 0 And arrECountMeterReading1(0, 1) = "" And arrECountMeterReading1(0, 2) = "" Then
                                                'First data returned
                                                'Initialize array with current meter reading
                                                If strCurrentReading1 <> 0.0 And strCurrentReading1 <> 0.0 Then
                                                    'Initialize array with current meter reading
                                                    arrECountMeterReading1(0, 1) = strCurrentReading1
                                                    arrECountMeterReading1(0, 2) = strCurrentReading1
                                                    intECountMeter1Row += 1
                                                End If
                                            ElseIf arrECountMeterReading1(intECountMeter1Row - 1, 1) <> strCurrentReading1 Or arrECountMeterReading1(intECountMeter1Row - 1, 2) <> strCurrentReading1 Then
                                                If strCurrentReading1 <> 0.0 And strCurrentReading1 <> 0.0 Then
                                                    'Initialize array with current meter reading
                                                    arrECountMeterReading1(intECountMeter1Row, 1) = strCurrentReading1
                                                    arrECountMeterReading1(intECountMeter1Row, 2) = strCurrentReading1
                                                    intECountMeter1Row += 1
                                                End If
                                            End If
                                            Exit Do
                                        End If
                                    End If
                                End If
                                'Check if ECOUNT meter 2 has been programmed and polling is active on that meter 
                                'and currently programmed and 
                                'Return status meter has been read
                                If boolMeter2Active = True Then
                                    'Incoming data may is not always preset data
                                    If boolResetFlag2 = True And Mid(strStatus(intStatusCounter), 2, 1) = "0" Then
                                        'If delivery reset has been performed for this specific meter successfully, half sends will return '0' in byte 2 
                                        'Loading of new preset data should start now
                                        boolResetFlag2 = False
                                    End If
                                    ' Meter 2 follows the same bit rules as meter 1, using its own
                                    ' flags, arrECountMeterReading2, intECountMeter2Row and
                                    ' strCurrentReading2. Both blocks read the same slot 0, so
                                    ' when both meters are active one status byte drives both.
                                    If boolECountMeter2DelStarted = False And Mid(strStatus(intStatusCounter), 5, 1) = "1" Then
                                        'If delivery is currently in process, update bool flag
                                        boolECountMeter2DelStarted = True
                                    End If
                                    If boolMeter2Preset = True Then
                                        'Check if new status returned represents new delivery preset data
                                        'If so, update array of data with extra data (if not equal to previous data returned)
                                        'Otherwise, update array of data if data has changed since previous status returned
                                        If CDbl(Mid(strStatus(intStatusCounter), 4, 1)) = 0 And CDbl(Mid(strStatus(intStatusCounter), 3, 1)) = 1 And CDbl(Mid(strStatus(intStatusCounter), 5, 1)) = 0 Then
                                            'Delivery information has been received and is active
                                            'continue reading until delivery is reset

                                            'Stop polling once meter status has returned preset data
                                            boolCancelRead = True
                                            If intECountMeter2Row = 0 And arrECountMeterReading2(0, 1) = "" And arrECountMeterReading2(0, 2) = "" Then
                                                'First data returned
                                                'Initialize array with current meter reading
                                                If strCurrentReading2 <> 0.0 And strCurrentReading2 <> 0.0 Then
                                                    'Initialize array with current meter reading
                                                    arrECountMeterReading2(0, 1) = strCurrentReading2
                                                    arrECountMeterReading2(0, 2) = strCurrentReading2
                                                    intECountMeter2Row += 1
                                                End If
                                            ElseIf arrECountMeterReading2(intECountMeter2Row - 1, 1) <> strCurrentReading2 Or arrECountMeterReading2(intECountMeter2Row - 1, 2) <> strCurrentReading2 Then
                                                If strCurrentReading2 <> 0.0 And strCurrentReading2 <> 0.0 Then
                                                    'Initialize array with current meter reading
                                                    arrECountMeterReading2(intECountMeter2Row, 1) = strCurrentReading2
                                                    arrECountMeterReading2(intECountMeter2Row, 2) = strCurrentReading2
                                                    intECountMeter2Row += 1
                                                End If
                                            End If
                                            Exit Do
                                        End If
                                    Else
                                        'Update array of data if data has changed since previous status returned
                                        If boolECountMeter2DelStarted = True Then
                                            'Delivery is currently in process (from ECOUNT software, one delivery start byte is lost)
                                            If Mid(strStatus(intStatusCounter), 5, 1) = "0" Then
                                                'Active delivery has been stopped, update bool flag
                                                If Not strCurrentReading2 Is Nothing And strCurrentReading2.Trim <> "" Then
                                                    If strCurrentReading2 <> 0.0 And strCurrentReading2 <> 0.0 Then
                                                        If intECountMeter2Row = 0 And arrECountMeterReading2(0, 1) = "" And arrECountMeterReading2(0, 2) = "" Then
                                                            'First data returned
                                                            'Initialize array with current meter reading
                                                            If strCurrentReading2 <> 0.0 And strCurrentReading2 <> 0.0 Then
                                                                'Initialize array with current meter reading
                                                                arrECountMeterReading2(0, 1) = strCurrentReading2
                                                                arrECountMeterReading2(0, 2) = strCurrentReading2
                                                                intECountMeter2Row += 1
                                                            End If
                                                        ElseIf arrECountMeterReading2(intECountMeter2Row - 1, 1) <> strCurrentReading2 Or arrECountMeterReading2(intECountMeter2Row - 1, 2) <> strCurrentReading2 Then
                                                            If strCurrentReading2 <> 0.0 And strCurrentReading2 <> 0.0 Then
                                                                'Initialize array with current meter reading
                                                                arrECountMeterReading2(intECountMeter2Row, 1) = strCurrentReading2
                                                                arrECountMeterReading2(intECountMeter2Row, 2) = strCurrentReading2
                                                                intECountMeter2Row += 1
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                    'Rule out un-preset related status bits
                                    If boolResetFlag2 = False Then
                                        ' As for meter 1, this sets boolMeter2Finished, records
                                        ' the reading and leaves the loop.
                                        If Mid(strStatus(intStatusCounter), 2, 1) = "1" Then
                                            'Meter hasn't been reset, stop polling
                                            boolCancelRead = True
                                            boolMeter2Finished = True
                                            If intECountMeter2Row = 0 And arrECountMeterReading2(0, 1) = "" And arrECountMeterReading2(0, 2) = "" Then
                                                'First data returned
                                                'Initialize array with current meter reading
                                                If strCurrentReading2 <> 0.0 And strCurrentReading2 <> 0.0 Then
                                                    'Initialize array with current meter reading
                                                    arrECountMeterReading2(0, 1) = strCurrentReading2
                                                    arrECountMeterReading2(0, 2) = strCurrentReading2
                                                    intECountMeter2Row += 1
                                                End If
                                            ElseIf arrECountMeterReading2(intECountMeter2Row - 1, 1) <> strCurrentReading2 Or arrECountMeterReading2(intECountMeter2Row - 1, 2) <> strCurrentReading2 Then
                                                If strCurrentReading2 <> 0.0 And strCurrentReading2 <> 0.0 Then
                                                    'Initialize array with current meter reading
                                                    arrECountMeterReading2(intECountMeter2Row, 1) = strCurrentReading2
                                                    arrECountMeterReading2(intECountMeter2Row, 2) = strCurrentReading2
                                                    intECountMeter2Row += 1
                                                End If
                                            End If
                                            Exit Do
                                        End If
                                    End If
                                End If
                            ElseIf intStatusCounter = 1 Then
                                'Get meter 1 totalizer
                                intDecimal = Convert.ToInt32(Mid(strStatus(intStatusCounter), 1, 4).PadLeft(8, "0"), 2)
                                ' Slots 1 and 2 are read as two 4-bit halves, each turned into a
                                ' decimal number and written one after the other. Example:
                                ' "00010010" gives 1 and 2, so "12". CInt then drops a leading
                                ' zero: "00000101" gives "05" and then "5". A half above 1001
                                ' gives two digits, so "1010" adds "10".
                                strTempTotalizer = intDecimal.ToString
                                intDecimal = Convert.ToInt32(Mid(strStatus(intStatusCounter), 5).PadLeft(8, "0"), 2)
                                strTotalizer1 = strTempTotalizer & intDecimal.ToString
                                If strTotalizer1.Trim <> "" Then
                                    intDecimal = CInt(strTotalizer1)
                                    strTotalizer1 = intDecimal.ToString
                                End If
                            ElseIf intStatusCounter = 2 Then
                                'Get meter 2 totalizer
                                intDecimal = Convert.ToInt32(Mid(strStatus(intStatusCounter), 1, 4).PadLeft(8, "0"), 2)
                                ' The meter 2 totalizer slot is decoded the same way as slot 1.
                                strTempTotalizer = intDecimal.ToString
                                intDecimal = Convert.ToInt32(Mid(strStatus(intStatusCounter), 5).PadLeft(8, "0"), 2)
                                strTotalizer2 = strTempTotalizer & intDecimal.ToString
                                If strTotalizer2.Trim <> "" Then
                                    intDecimal = CInt(strTotalizer2)
                                    strTotalizer2 = intDecimal.ToString
                                End If
                            ElseIf intStatusCounter = 3 Then
                                'Get truck no
                                intDecimal = Convert.ToInt32(Mid(strStatus(intStatusCounter), 1, 4).PadLeft(8, "0"), 2)
                                ' Slot 3 joins both halves like the totalizers but keeps any
                                ' leading zero, which the padding below then handles.
                                strTempTotalizer = intDecimal.ToString
                                intDecimal = Convert.ToInt32(Mid(strStatus(intStatusCounter), 5).PadLeft(8, "0"), 2)
                                strTruckNo = strTempTotalizer & intDecimal.ToString
                            ElseIf intStatusCounter = 4 Then
                                'Get driver no
                                intDecimal = Convert.ToInt32(Mid(strStatus(intStatusCounter), 1, 4).PadLeft(8, "0"), 2)
                                ' Slot 4 uses only the upper four bits, so "01110000" gives "7".
                                strDriverNo = intDecimal.ToString
                            End If

                            ' After each slot, a zero truck value becomes "00" and other values
                            ' are padded to two digits. Zero totalizers become empty so they drop
                            ' out of the combined value.
                            If Not strTruckNo Is Nothing And strTruckNo.Trim <> "" Then
                                If CInt(strTruckNo) = 0 Then
                                    strTruckNo = "00"
                                Else
                                    strTruckNo = strTruckNo.PadLeft(2, "0")
                                End If
                            End If

                            If Not strTotalizer1 Is Nothing And strTotalizer1.Trim <> "" Then
                                If CInt(strTotalizer1) = 0 Then
                                    strTotalizer1 = ""
                                Else
                                    strTotalizer1 = strTotalizer1.PadLeft(2, "0")
                                End If
                            End If

                            If Not strTotalizer2 Is Nothing And strTotalizer2.Trim <> "" Then
                                If CInt(strTotalizer2) = 0 Then
                                    strTotalizer2 = ""
                                Else
                                    strTotalizer2 = strTotalizer2.PadLeft(2, "0")
                                End If
                            End If

                            'Set return value from two meter readings (multiple status return information)
                            strTempTotalizer = strTruckNo.Trim & "." & strDriverNo.Trim
                            ' The combined reading is totalizer 1, then totalizer 2, then the
                            ' truck digits before the decimal point, with the driver digit after
                            ' it. Example: totalizer 1 "12", totalizer 2 "34", truck "56" and
                            ' driver "7" give "123456.7".
                            If strTotalizer2.Trim <> "" Then
                                strTempTotalizer = CStr(CInt(strTotalizer2)).Trim & strTempTotalizer
                            End If
                            If strTotalizer1.Trim <> "" Then
                                strTempTotalizer = CStr(CInt(strTotalizer1)).Trim & strTempTotalizer
                            End If

                            If Not strTempTotalizer Is Nothing And strTempTotalizer.Trim <> "" Then
                                If IsNumeric(strTempTotalizer) Then
                                    ' A numeric combined value whose integer rounding is 303000 or
                                    ' more is replaced by "0.0". "123456.7" rounds to 123457 and
                                    ' is kept.
                                    If CInt(strTempTotalizer) >= 303000 Then
                                        strTempTotalizer = "0.0"
                                    End If
                                End If
                            End If

                            'Get current meter readings from status data 
                            'Trim '0' off start of string
                            If Mid(strTempTotalizer, 1, 1) = "0" Then strTempTotalizer = Mid(strTempTotalizer, 2)
                            ' One leading zero has just been removed. The value is then copied to
                            ' the current reading and the meter reading of each active meter, so
                            ' with both meters active they get the same text.
                            If boolMeter1Active = True Then
                                strCurrentReading1 = strTempTotalizer
                            End If
                            If boolMeter2Active = True Then
                                strCurrentReading2 = strTempTotalizer
                            End If

                            'Trim '0' off start of string
                            If Mid(strCurrentReading1.Trim(), 1, 1) = "0" Then strCurrentReading1 = Mid(strCurrentReading1.Trim, 2)
                            If Mid(strCurrentReading2.Trim(), 1, 1) = "0" Then strCurrentReading2 = Mid(strCurrentReading2.Trim, 2)

                            If boolMeter1Active = True Then
                                strMeterReading1 = strTempTotalizer
                                If Mid(strMeterReading1.Trim, 1, 1) = "0" Then strMeterReading1 = Mid(strMeterReading1.Trim, 2)
                                ' A value that becomes ".0" after the leading zero is trimmed, as
                                ' "0.0" does, is set back to "0.0".
                                If strMeterReading1 = ".0" Then
                                    strMeterReading1 = "0.0"
                                End If
                            End If
                            If boolMeter2Active = True Then
                                strMeterReading2 = strTempTotalizer
                                If Mid(strMeterReading2.Trim, 1, 1) = "0" Then strMeterReading2 = Mid(strMeterReading2.Trim, 2)
                                If strMeterReading2 = ".0" Then
                                    strMeterReading2 = "0.0"
                                End If
                            End If
                        Next intStatusCounter
                    End If
                    ' Any non-empty reply ends the wait after this pass, whether or not it was a
                    ' status reply.
                    Exit Do
                End If
                ' The counter is checked before each sleep, giving 51 sleeps of 100 ms, about 5.1
                ' seconds, before the wait gives up with strReturnValue unchanged.
                If intCounter > 50 Then Exit Do
                Application.DoEvents()
                intCounter += 1
                Threading.Thread.Sleep(100)
            Loop
        Catch ex As Exception
            ' Errors such as a slot that fails to convert are shown, written to both logs, and end
            ' the wait.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
            WriteLog(ex.Message) : CloseFile()
        End Try
    End Sub
    ''' <summary>
    ''' Sends every MSComm1 event to the buffer of the configured meter type: strSmartlinkInput for
    ''' type 1, cls8000.strReturnValue for type 4, and strReturnValue for any other type. For type
    ''' 1, event 2 is the only event that stores received text, and the other handled events store
    ''' "Z*". For other types, every handled event except 1001 stores MSComm1.Input. Event 1001 does
    ''' nothing, and unlisted events are ignored.
    ''' </summary>
    Private Sub MSComm1_OnComm(ByVal sender As Object, ByVal e As System.EventArgs) Handles MSComm1.OnComm
        Try
            Dim eventType As Short
            eventType = MSComm1.CommEvent
            ' Event messages. 
            Select Case eventType
                Case Is = 1001
                ' A Break was received.
                Case Is = 1004
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 1006
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 1008
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 1009
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 1010
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 1011
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 5
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 3
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 4
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 6
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 2
                    If Startup.objConfiguration.MeterType = 1 Then
                        ' For type 1, a first read longer than 10 characters is followed by a
                        ' second read. Line feeds, carriage returns and "|" are removed, so the
                        ' fixed positions in CreateMeterReading count only the characters that
                        ' remain. Example: "AB|CD" followed by CR LF becomes "ABCD".
                        strSmartlinkInput = MSComm1.Input
                        If Len(strSmartlinkInput) > 10 Then strSmartlinkInput = strSmartlinkInput + MSComm1.Input
                        strSmartlinkInput = Replace(strSmartlinkInput, vbLf, "")
                        strSmartlinkInput = Replace(strSmartlinkInput, vbCr, "")
                        strSmartlinkInput = Replace(strSmartlinkInput, "|", "")
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                        ' Nothing from Input is replaced with an empty string, so later Trim calls
                        ' on the buffer, such as strReturnValue.Trim in PollCommDevice, have text
                        ' to work on.
                        If cls8000.strReturnValue Is Nothing Then cls8000.strReturnValue = ""
                    Else
                        strReturnValue = MSComm1.Input
                        If strReturnValue Is Nothing Then strReturnValue = ""
                    End If
                Case Is = 1
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
                Case Is = 7
                    If Startup.objConfiguration.MeterType = 1 Then
                        strSmartlinkInput = "Z*"
                    ElseIf Startup.objConfiguration.MeterType = 4 Then
                        cls8000.strReturnValue = MSComm1.Input
                    Else
                        strReturnValue = MSComm1.Input
                    End If
            End Select
        Catch ex As Exception
            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Reads the totalizers for MeterType 4 at 19200 baud, with OnComm filling
    ''' cls8000.strReturnValue. The port is opened before the Try, so a failure to open reaches the
    ''' save handler's error message instead of this routine's log. Meter 1 is read from characters
    ''' 4 to 13 of a reply and meter 2 from characters 16 to 25, each with a decimal point inserted
    ''' before the last digit.
    ''' </summary>
    Private Sub CaptureMidcom8000Reading()

        MSComm1.Settings = "19200,N,8,1"
        MSComm1.RThreshold = 1
        If Not MSComm1.PortOpen Then MSComm1.PortOpen = True

        Dim i As Integer

        Try
            ' Sends "T" up to six times. Each send is followed by a one-second wait and
            ' PollCommDevice, and the loop stops once characters 4 to 13 hold non-blank text.
            ' PollCommDevice watches strReturnValue, which OnComm does not set for type 4, so here
            ' it waits up to about five seconds unless strReturnValue already holds text.
            For i = 0 To 5

                Try
                    Me.WriteLog(DateTime.Now & ": sending the T command.It is used to get totalizer value.") : CloseFile()
                    MSComm1.Output = Chr(84) 'T

                Catch ex As Exception
                    Me.WriteLog(DateTime.Now & ":" & ex.Message) : CloseFile()
                End Try
                Threading.Thread.Sleep(1000)
                Application.DoEvents()
                PollCommDevice(MSComm1)

                If Mid(cls8000.strReturnValue, 4, 10).Trim <> "" Then
                    Exit For
                End If

            Next
            WriteLog(DateTime.Now & ": " & Convert.ToString(strReturnValue))
            CloseFile()

            If Mid(cls8000.strReturnValue, 4, 10).Trim = "" Then
                MessageBox.Show("Meter Communication failed, please check connections and try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            strTotalizerReading1 = Mid(cls8000.strReturnValue, 4, 10).Trim
            ' Example: "123456" becomes "12345" & "." & "6", giving "12345.6". The check above
            ' ensures non-empty text, since an empty value would make the Mid length -1 and throw.
            strTotalizerReading1 = Mid(strTotalizerReading1, 1, strTotalizerReading1.Length - 1) & "." & Mid(strTotalizerReading1, strTotalizerReading1.Length, 1)

            Try

                Me.WriteLog(DateTime.Now & ": sending the T command.It is used to get totalizer value.") : CloseFile()
                MSComm1.Output = Chr(84) 'T

            Catch ex As Exception
                Me.WriteLog(DateTime.Now & ":" & ex.Message) : CloseFile()
                Me.WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
            End Try
            Threading.Thread.Sleep(1000)
            Application.DoEvents()
            PollCommDevice(MSComm1)

            WriteLog(DateTime.Now & ": " & Convert.ToString(strReturnValue))
            CloseFile()

            ' A second send and poll replaces meter 1 with the newer reply. This read has no blank
            ' check, so empty text makes the Mid length -1; the resulting error goes to the Catch
            ' and no record is stored.
            strTotalizerReading1 = Mid(cls8000.strReturnValue, 4, 10).Trim
            strTotalizerReading1 = Mid(strTotalizerReading1, 1, strTotalizerReading1.Length - 1) & "." & Mid(strTotalizerReading1, strTotalizerReading1.Length, 1)

            Try

                Me.WriteLog(DateTime.Now & ": sending the T command.It is used to get totalizer value.") : CloseFile()
                MSComm1.Output = Chr(84) 'T

            Catch ex As Exception
                Me.WriteLog(DateTime.Now & ":" & ex.Message) : CloseFile()
            End Try
            Threading.Thread.Sleep(1000)
            Application.DoEvents()
            PollCommDevice(MSComm1)

            WriteLog(DateTime.Now & ": " & Convert.ToString(strReturnValue))
            CloseFile()

            ' Meter 2 is taken from characters 16 to 25 of a third reply, with the same decimal
            ' insertion.
            strTotalizerReading2 = Mid(cls8000.strReturnValue, 16, 10).Trim
            strTotalizerReading2 = Mid(strTotalizerReading2, 1, strTotalizerReading2.Length - 1) & "." & Mid(strTotalizerReading2, strTotalizerReading2.Length, 1)


            If strTotalizerReading1 Is Nothing Then strTotalizerReading1 = 0
            If strTotalizerReading2 Is Nothing Then strTotalizerReading2 = 0
            If strTotalizerReading1 = "" Then strTotalizerReading1 = 0
            If strTotalizerReading2 = "" Then strTotalizerReading2 = 0
            ' Only the driver value from strDriverNumber1 is passed, and this routine never sets
            ' it.
            If Not objclsInvoice.InsertInvoiceMeterRecordBED(CType(Startup.objConfiguration.BillingDate, String), 0.0, 0.0, strTotalizerReading1, "", "", strDriverNumber1.Trim, Startup.objConfiguration.MeterType, "", "", "BD", "", 0, 0, strTotalizerReading2, "", Hour(Now).ToString.Trim.PadLeft(2, "0") & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"), "", strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If

            MSComm1.PortOpen = False

        Catch ex As Exception

            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Reads both totalizers for MeterType 2 through the LCP02 routines instead of MSComm1. It sets
    ''' the shared host, port and timing fields, opens devices 1 to 2, reads each meter with
    ''' GetTotalizer, closes the port and stores the record. Values are in tenths, so "123456"
    ''' becomes 12345.6.
    ''' </summary>
    Private Sub CaptureLCRReading()
        Try
            '******************************************************************
            ' Function for polling LCR meters
            ' LCP-02 electronic meter control is RS-232 type
            ' Variables - use to set up communication port parameters
            StringToASCIIZ("SE001v1.00", bytHostName)
            bytHostNode = 255
            StringToASCIIZ("COM1:", bytPortName)
            bytBaudRateIX = 2       ' 9600 baud
            bytTxEnable = 5         ' RTS off for < RS-232 >
            intTimeOut = 200
            bytRetries = 2
            bytMinDevice = 1
            bytMaxDevice = 2

            Me.Refresh()
            Application.DoEvents()
            ' Open the communications port
            bytReturnStatus = LCP02Open(bytMinDevice, bytMaxDevice, bytNumDevices, bytDeviceList(1))

            ' Statuses 0 and 95 both let the read go on. Any other value shows the restart advice,
            ' closes the port and stores nothing.
            If bytReturnStatus <> 0 And bytReturnStatus <> 95 Then
                MessageBox.Show("An error has occurred opening the communication to the meter. you should shut down the meters and the laptop then re-start them both and try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                bytReturnStatus = LCP02Close()
                Exit Sub
            End If
            Application.DoEvents()
            ' GetTotalizer(1) is called up to three times: twice for the checks and once for the
            ' value. Nothing or empty text gives 0. Text that CDbl rejects is ignored, which
            ' leaves the earlier value of strTotalizerReading1 ("0.0" on first use).
            If Not GetTotalizer(1) Is Nothing Then
                If GetTotalizer(1) <> "" Then
                    Try
                        strTotalizerReading1 = CDbl(GetTotalizer(1)) / 10
                    Catch ex As Exception
                    End Try
                Else
                    strTotalizerReading1 = 0
                End If
            Else
                strTotalizerReading1 = 0
            End If
            If Not GetTotalizer(2) Is Nothing Then
                If GetTotalizer(2) <> "" Then
                    Try
                        strTotalizerReading2 = CDbl(GetTotalizer(2)) / 10
                    Catch ex As Exception
                    End Try
                Else
                    strTotalizerReading2 = 0
                End If
            Else
                strTotalizerReading2 = 0
            End If

            ' Close the communications port
            bytReturnStatus = LCP02Close()

            ' The port is closed before the insert, so a failed insert does not leave it open. The
            ' failure text is raised and logged by the Catch.
            If Not objclsInvoice.InsertInvoiceMeterRecordBED(CType(Startup.objConfiguration.BillingDate, String), 0.0, 0.0, strTotalizerReading1, "", "", "", Startup.objConfiguration.MeterType, "", "", "BD", "", 0, 0, strTotalizerReading2, "", Hour(Now).ToString.Trim.PadLeft(2, "0") & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"), "", strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If



        Catch ex As Exception

            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Asks the user for totalizer values when MeterType is 0: one prompt for a single meter, or
    ''' one per meter for two. Each prompt repeats until the value, with commas removed, is numeric
    ''' and inside its range; the dialog's button result is not read. With one meter, meter 2 is
    ''' stored as 0. With any other meter count no prompt appears and the current field values are
    ''' stored.
    ''' </summary>
    Private Sub CaptureManualTotalizerReading()
        Try

            If Startup.objConfiguration.NumberOfMeters = 1 Then
                Do
                    ' This MessageBox.Show overload takes strTotalizerReading1 together with the
                    ' numeric format "n0", and the loop then checks whatever that variable holds.
                    ' Example: "12,345" becomes "12345", which is numeric and within 0 to
                    ' 99999.99.
                    MessageBox.Show("Enter totalizer value of Meter.", "Information", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, True, strTotalizerReading1, DevExpress.Utils.FormatType.Numeric, "n0", "")
                    strTotalizerReading1 = Replace(strTotalizerReading1, ",", "", 1, -1, CompareMethod.Text) 'Remove commas
                    ' The test passes for any non-Nothing text, so an empty entry reaches
                    ' IsNumeric, fails, and shows the not-a-number warning.
                    If Not strTotalizerReading1 Is Nothing Or Trim(strTotalizerReading1) <> "" Then
                        If Not IsNumeric(strTotalizerReading1) Then
                            MessageBox.Show("The value is not a number! Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ElseIf Convert.ToDouble(CDec(strTotalizerReading1)) < 0.0 Or Convert.ToDouble(CDec(strTotalizerReading1)) > 99999.99 Then
                            MessageBox.Show("The Amount is out of range. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Else
                            Exit Do
                        End If
                    End If
                Loop
                strTotalizerReading2 = 0
            ElseIf Startup.objConfiguration.NumberOfMeters = 2 Then
                Do
                    ' Meter 1 keeps the 0 to 99999.99 range of the single-meter case.
                    MessageBox.Show("Enter totalizer value of Meter1 – Gasoline.", "Information", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, True, strTotalizerReading1, DevExpress.Utils.FormatType.Numeric, "n0", "")
                    strTotalizerReading1 = Replace(strTotalizerReading1, ",", "", 1, -1, CompareMethod.Text) 'Remove commas
                    If Not strTotalizerReading1 Is Nothing Or Trim(strTotalizerReading1) <> "" Then
                        If Not IsNumeric(strTotalizerReading1) Then
                            MessageBox.Show("The value is not a number! Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ElseIf Convert.ToDouble(CDec(strTotalizerReading1)) < 0.0 Or Convert.ToDouble(CDec(strTotalizerReading1)) > 99999.99 Then
                            MessageBox.Show("The Amount is out of range. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Else
                            Exit Do
                        End If
                    End If
                Loop

                Do
                    ' Meter 2 allows up to 9999999.99, a wider limit than meter 1: 1500000 passes
                    ' here but would be rejected for meter 1.
                    MessageBox.Show("Enter totalizer value of Meter2 – Distillate.", "Information", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, True, strTotalizerReading2, DevExpress.Utils.FormatType.Numeric, "n0", "")
                    strTotalizerReading2 = Replace(strTotalizerReading2, ",", "", 1, -1, CompareMethod.Text) 'Remove commas
                    If Not strTotalizerReading2 Is Nothing Or Trim(strTotalizerReading2) <> "" Then
                        If Not IsNumeric(strTotalizerReading2) Then
                            MessageBox.Show("The value is not a number! Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                        ElseIf Convert.ToDouble(CDec(strTotalizerReading2)) < 0.0 Or Convert.ToDouble(CDec(strTotalizerReading2)) > 9999999.99 Then
                            MessageBox.Show("Value is out of range. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Else
                            Exit Do

                        End If
                    End If
                Loop
            End If


            ' The record uses the new billing date and the current time. A False result raises
            ' strErrMsg so the Catch logs it.
            If Not objclsInvoice.InsertInvoiceMeterRecordBED(CType(Startup.objConfiguration.BillingDate, String), 0.0, 0.0, strTotalizerReading1, "", "", strDriverNumber1.Trim, Startup.objConfiguration.MeterType, "", "", "BD", "", 0, 0, strTotalizerReading2, "", Hour(Now).ToString.Trim.PadLeft(2, "0") & ":" & Minute(Now).ToString.Trim.PadLeft(2, "0"), "", strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If

        Catch ex As Exception
            WriteLog1("Billing Date Odometer Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & "Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#Region "Methods to log messages in a log file"
    ''' <summary>
    ''' Opens the daily meter log in the Meterlogs folder under the application folder, creating the
    ''' folder when it is missing. The file name is the short date with "/" turned into "_", so a
    ''' "m/d/yyyy" date gives "MeterError-m_d_yyyy.log"; other separators are left as they are. An
    ''' existing file is appended to, and a missing one is created.
    ''' </summary>
    Public Sub OpenFile()
        Dim strfilename As String
        Try
            If Not System.IO.Directory.Exists(Application.StartupPath & "\Meterlogs") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\Meterlogs")
            End If
            strfilename = Application.StartupPath & "\Meterlogs\MeterError-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If System.IO.File.Exists(strfilename) Then
                fileStream = New System.IO.FileStream(strfilename, IO.FileMode.Append, System.IO.FileAccess.Write)
            Else
                fileStream = New System.IO.FileStream(strfilename, IO.FileMode.Create, System.IO.FileAccess.Write)
            End If

            streamWriter = New System.IO.StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the log, writes the entry and a separator line, and closes it again, so each call
    ''' leaves the shared handles closed. Callers often call CloseFile right afterwards; closing an
    ''' already closed StreamWriter or FileStream again raises no error in .NET.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Closes the writer, then the stream. If OpenFile failed, streamWriter may be Nothing, and the
    ''' resulting error is caught and reported with the log message.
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
    ''' Works like OpenFile but uses the ETLogs folder and the ETLogs- file prefix, through the same
    ''' shared fileStream and streamWriter fields.
    ''' </summary>
    Public Sub OpenFile1()
        Dim strfilename As String
        Try
            If Not System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            strfilename = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If System.IO.File.Exists(strfilename) Then
                fileStream = New System.IO.FileStream(strfilename, IO.FileMode.Append, System.IO.FileAccess.Write)
            Else
                fileStream = New System.IO.FileStream(strfilename, IO.FileMode.Create, System.IO.FileAccess.Write)
            End If
            streamWriter = New System.IO.StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Writes a timestamped entry to the daily ETLogs file. Every error handler in the form calls
    ''' it with the message, the stack trace and the FindLineNumber result. Unlike WriteLog, its
    ''' Catch does not close the file.
    ''' </summary>
    Public Sub WriteLog1(ByVal strComments As String)
        Try
            OpenFile1()
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile1()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as CloseFile; both close whichever file the shared fields currently hold.
    ''' </summary>
    Public Sub CloseFile1()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the last frame of the exception's stack trace, which is the outermost method the
    ''' exception passed through, usually the one whose Catch called this function.
    ''' GetFileLineNumber returns 0 when no debug symbols are available, so "0" is a possible
    ''' result. An exception while reading the frame returns the text message instead.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim st As New StackTrace(ex1, True)
            Dim sf As StackFrame = st.GetFrame(st.FrameCount - 1)
            Dim lineNumber As Integer = sf.GetFileLineNumber()
            Return Convert.ToString(lineNumber)
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function
#End Region

End Class
