' Drives the application's main menu form: each button or bar item opens a modal sub-form and
' disposes it when it closes. Before opening the load fuel, invoicing, transfers, payment, tickets
' and load truck forms, the handler calls Inspection, which sets two flags from the shared
' configuration object; the form opens only when both flags are True. On load, the menu is set up
' only if the local SQL instance and the working database can be reached. After the form is first
' shown, the menu is set up again and the primary tables are checked for missing records. The exit
' handlers can send a shutdown command to the serial meter before calling Application.Exit, and
' errors go to daily log files through WriteLog or WriteLog1, which share one static stream and
' writer.
Imports System.IO
Imports RenroRia
Imports System.Data.SqlClient

Public Class Menu
    ''' <summary>
    ''' Shared by every Menu instance and by both log pairs (OpenFile/WriteLog/CloseFile and
    ''' OpenFile1/WriteLog1/CloseFile1), so one log entry must be written and closed before another
    ''' opens; the open, write, close pattern in the WriteLog methods keeps that order.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    ''' <summary>
    ''' Set only by Inspection: True when the configuration reports the vehicle inspection as "Y";
    ''' it starts False, so the gated handlers refuse until Inspection succeeds at least once.
    ''' </summary>
    Private boolInspectionDone As Boolean = False
    ''' <summary>
    ''' Set only by Inspection: False only in the end-of-day-done, begin-day-not-done state; it
    ''' starts False like the inspection flag.
    ''' </summary>
    Private boolBillingDateUpdated As Boolean = False
    ''' <summary>
    ''' Receives the error text from configuration and file-transfer calls that return False; the
    ''' caller then throws it so the surrounding Catch shows and logs it.
    ''' </summary>
    Private strErrmsg As String
    Private boolMenuLaunch As Boolean = False
    Dim domAppDomain As AppDomain
    ''' <summary>
    ''' Database name that isDBExist tries to open on the instance below; a failed open makes
    ''' Menu_Load skip all menu setup.
    ''' </summary>
    Dim strDBName As String = "ET2000TS"
    ''' <summary>
    ''' ".\" addresses a named SQL Server instance on the local machine, used by both the version
    ''' check and the database check.
    ''' </summary>
    Dim strInstanceName As String = ".\EnergyTrac"
    Dim elapsedTime As Integer
    Dim eventHandled As Boolean
    ''' <summary>
    ''' Row counts filled in by CheckPrimaryTables; zero in one of them adds that table's name to
    ''' the warning built in CheckReceiveCounts.
    ''' </summary>
    Dim intCustomerCount As Integer
    Dim intSalesTaxCount As Integer
    Dim intTermsCount As Integer
    Dim intItemsCount As Integer
    Dim intLocationsCount As Integer
    Dim intFuelTaxesCount As Integer
    ''' <summary>
    ''' Created with the form and used only by CheckReceiveCounts to count rows in the primary
    ''' tables.
    ''' </summary>
    Private objclsFileTransfer As New clsFileTransfer
    ''' <summary>
    ''' Asks the file-transfer helper for the row counts of the primary tables and shows one
    ''' combined error message that names each table that came back empty. It is called from
    ''' Menu_Shown, so the check runs after the form is visible and the message appears over the
    ''' menu.
    ''' </summary>
    Private Sub CheckReceiveCounts()
        Try
            ' A False return means the counts could not be read at all; throwing here skips the
            ' table checks so stale or zero counts are not reported as empty tables.
            If Not objclsFileTransfer.CheckPrimaryTables(intCustomerCount, intSalesTaxCount, intTermsCount, intItemsCount, intLocationsCount, intFuelTaxesCount, strErrmsg) Then Throw New Exception(strErrmsg)
            ' The header is always built, but it is shown only if at least one table adds its name
            ' below; with customers and terms both at zero the message lists "Customers" and
            ' "Terms" on separate lines under this header.
            Dim msg As String = "Primary table(s) without records:" & vbCrLf
            Dim boolShowWarning As Boolean = False

            If intCustomerCount = 0 Then
                boolShowWarning = True
                msg += "Customers" & vbCrLf
            End If
            ' DoEvents and Refresh between checks let the form finish painting while the checks
            ' run, since the caller runs during the form's first display.
            Application.DoEvents()
            Refresh()
            If intSalesTaxCount = 0 Then
                boolShowWarning = True
                msg += "Sales Tax" & vbCrLf
            End If
            Application.DoEvents()
            Refresh()
            If intTermsCount = 0 Then
                boolShowWarning = True
                msg += "Terms" & vbCrLf
            End If
            If intItemsCount = 0 Then
                boolShowWarning = True
                msg += "Inventory Items" & vbCrLf
            End If
            If intLocationsCount = 0 Then
                boolShowWarning = True
                msg += "Locations" & vbCrLf
            End If
            Application.DoEvents()
            Refresh()
            ' The warning is raised once for all empty tables instead of once per table; when
            ' every count is non-zero, no message is shown.
            If boolShowWarning Then
                msg += vbCrLf & "Without records in all the primary tables, no invoice processing can be done. You may try to re-run the receive from office process to confirm there was not a problem with loading the tables. However, if you decide to try the receive again and get this message after the second attempt, please contact your central office to confirm the data was included in the most recent update."
                 MessageBox.Show(msg, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If


            Application.DoEvents()
            Refresh()
        Catch ex As Exception
             MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Logged to the meter error log through WriteLog, not WriteLog1, so errors from this
            ' check land in the Meterlogs folder.
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the begin-day form modally; the menu waits until it closes, and Finally disposes it
    ''' whether it closed normally or threw.
    ''' </summary>
    Private Sub btnBeginDay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBeginDay.Click
        Dim frm As New MenuBeginDay
        Try
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not frm Is Nothing Then frm.Dispose()
        End Try
    End Sub

    Private Sub btnDisplayFiles_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDisplayFiles.Click
        Dim frm As New MenuDisplayFiles
        Try
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not frm Is Nothing Then frm.Dispose()
        End Try
    End Sub

    Private Sub btnEndOfDay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEndOfDay.Click
        Dim frm As New MenuEndOfDay
        Try
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not frm Is Nothing Then frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the clock label on each tick in 12-hour form with an AM/PM marker, for example
    ''' "02:05 PM"; a failure is logged only, so a tick never interrupts the user with a message
    ''' box.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Try
            lblTime.Text = Date.Now.ToString("hh:mm tt")
        Catch ex As Exception
           WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Any change to the date label's text is overwritten with today's date through the default
    ''' Date-to-String conversion, so the label cannot keep other text. Writing the same value again
    ''' raises no further change.
    ''' </summary>
    Private Sub lblDate_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lblDate.TextChanged
        Try
            lblDate.Text = Date.Now.Date
        Catch ex As Exception
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Maps the digit keys 1 to 7, on the main row or the number pad, and the F-keys and Escape to
    ''' the matching menu buttons by calling PerformClick, so a key runs exactly the same handler as
    ''' a click.
    ''' </summary>
    Private Sub Menu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim oForm As Form
        Try
            ' Suppressing the key press stops the key from also arriving as a character, for
            ' example typing "1" into a focused control, and it applies even when shortcut keys
            ' are turned off.
            e.SuppressKeyPress = True
            ' Shortcuts work only when the configuration enables them; Menu_Load and Menu_Shown
            ' use the same setting to put the key hints in the button labels, so the labels and
            ' the key handling agree.
            If objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then btnBeginDay.PerformClick()
                If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then btnInvoicing.PerformClick()
                If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then btnLoadFuel.PerformClick()
                If e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then btnEndOfDay.PerformClick()
                If e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then btnSetup.PerformClick()
                If e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then btnFileTransfer.PerformClick()
                If e.KeyCode = Keys.D7 Or e.KeyCode = Keys.NumPad7 Then btnDisplayFiles.PerformClick()
                If e.KeyCode = Keys.F1 Then btnHelp.PerformClick()
                If e.KeyCode = Keys.F5 Then btnTransfers.PerformClick()
                If e.KeyCode = Keys.F6 Then btnPayment.PerformClick()
                If e.KeyCode = Keys.F7 Then btnTickets.PerformClick()
                If e.KeyCode = Keys.F8 Then btnLoadTruck.PerformClick()
                If e.KeyCode = Keys.F9 Then btnCustomer.PerformClick()
                If e.KeyCode = Keys.F10 Then btnRoutes.PerformClick()
                If e.KeyCode = Keys.Escape Then btnExit.PerformClick()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub Menu_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
    End Sub

    ''' <summary>
    ''' Sets up the menu's labels, clock and button captions, but only after the local instance
    ''' passes the version check and the working database can be opened. If either check fails,
    ''' nothing is set up and no message is shown here; the designer defaults stay. The method is
    ''' also called again from btnSetup_Click to relabel the buttons.
    ''' </summary>
    Private Sub Menu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Both checks open and close their own connections; a failure in either, including a
            ' timeout, returns False instead of throwing.
            If isSQL2008Exist(strInstanceName) Then
                If isDBExist(strInstanceName) Then

                    Me.Focus()
                    BarManager1.AllowCustomization = False
                    BarManager1.AllowQuickCustomization = False
                    BarManager1.AllowShowToolbarsPopup = False
                    ' The wait cursor is put back to Default in Finally, so it is cleared even
                    ' when a step below throws.
                    Me.Cursor = Cursors.WaitCursor
                    ' TestTiming is a running text trace on the configuration object; each step
                    ' adds a line with the current time.
                    objConfiguration.TestTiming = objConfiguration.TestTiming & vbCrLf & "Menu Form load start :" & Date.Now.ToString
                    objConfiguration.TestTiming = objConfiguration.TestTiming & vbCrLf & "Config Data Loaded:" & Date.Now.ToString
                    lblDate.Text = Date.Today.ToString("d")
                    lblTime.Text = Date.Now.ToString("hh:mm tt")
                    lblCompany.Text = objConfiguration.prptCoopName
                    Timer1.Enabled = True 'start the timer

                    objConfiguration.TestTiming = objConfiguration.TestTiming & vbCrLf & "End:" & Date.Now.ToString

                    ' Preloads the recent-customer data for the configured range before the user
                    ' can open customer screens.
                    objConfiguration.GetRecentCustomers(objConfiguration.RecentCustomerRange)

                    lblVersion.Caption = "Energy Trac Version: " & objConfiguration.VersionNumber
                    lblCopyright.Caption = "© " & objConfiguration.Copyright

                    ' In WinForms button text, "&&" shows as a single "&" instead of marking the
                    ' next letter as an access key. The numbered captions match the keys that
                    ' Menu_KeyDown handles.
                    If objConfiguration.ShowShortCutKey = True Then
                        btnBeginDay.Text = " 1 -  Begin Day Procedure && Route Selection"
                        btnInvoicing.Text = " 2 -   Invoicing, Receipt && Transfer Options"
                        btnLoadFuel.Text = " 3 -   Load Fuel && Bulk Plant Operations"
                        btnEndOfDay.Text = " 4 -   End of Day Procedures"
                        btnSetup.Text = " 5 -   Setup && Utilities"
                        btnFileTransfer.Text = " 6 -   File Transfer"
                        btnDisplayFiles.Text = " 7 -   Display Files"
                        btnExitEnergyTrac.Text = "Esc -   Exit Energy Trac"
                        btnTransfers.Caption = " F5 - Transfers"
                        btnPayment.Caption = " F6 - Payment"
                        btnTickets.Caption = " F7 - Tickets"
                        btnLoadTruck.Caption = " F8 - Load Truck"
                        btnCustomer.Caption = " F9 - Customer"
                        btnRoutes.Caption = " F10 - Routes"
                        btnExit.Caption = " Esc - Exit"

                    Else

                        btnBeginDay.Text = " Begin Day Procedure && Route Selection"
                        btnInvoicing.Text = "  Invoicing, Receipt && Transfer Options"
                        btnLoadFuel.Text = "  Load Fuel && Bulk Plant Operations"
                        btnEndOfDay.Text = "  End of Day Procedures"
                        btnSetup.Text = "  Setup && Utilities"
                        btnFileTransfer.Text = "  File Transfer"
                        btnDisplayFiles.Text = "  Display Files"
                        btnExitEnergyTrac.Text = "  Exit Energy Trac"

                        btnTransfers.Caption = "Transfers"
                        btnPayment.Caption = "Payment"
                        btnTickets.Caption = "Tickets"
                        btnLoadTruck.Caption = "Load Truck"
                        btnCustomer.Caption = "Customer"
                        btnRoutes.Caption = "Routes"
                        btnExit.Caption = "Exit"

                    End If

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default

        End Try

    End Sub
 
    ''' <summary>
    ''' Confirms exit, adds a read rule to the program folder, optionally tells the meter to shut
    ''' down, then ends the application.
    ''' </summary>
    Private Sub btnExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExit.ItemClick
        Try
            ' Button2 makes "No" the default, so pressing Enter on the prompt does not exit.
            If MessageBox.Show("Do you really want to exit the application?", " Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then

                ' An Allow Read rule for "everyone" is added to the program folder's access list
                ' before exit. A user without the right to change that list gets the refusal
                ' logged, and the meter shutdown and Application.Exit still run. Where the
                ' platform keeps no such lists (Mono), the folder's own permissions stand.
                Try
                Dim directoryInfo As DirectoryInfo = New DirectoryInfo(Application.StartupPath)
                Dim directorySecurity As System.Security.AccessControl.DirectorySecurity = directoryInfo.GetAccessControl
                Dim userAccount As String
                userAccount = "everyone"
                directorySecurity.AddAccessRule(New System.Security.AccessControl.FileSystemAccessRule(userAccount, System.Security.AccessControl.FileSystemRights.Read,
              System.Security.AccessControl.AccessControlType.Allow))
                'then set the access control on the object
                directoryInfo.SetAccessControl(directorySecurity)
                Catch ex As PlatformNotSupportedException
                Catch ex As UnauthorizedAccessException
                    WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                End Try
                ' A MeterType of 1 is the case the prompt calls MID:COM meters; for any other
                ' value the serial shutdown is skipped and the application exits directly.
                If objConfiguration.MeterType = 1 Then
                    If MessageBox.Show("You have MID:COM meters and should close" & vbCrLf & "it before exiting the application." & vbCrLf & _
                          "Do you want to close it now?", "Energy Trac", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                        WriteLog(Date.Now & ": Driver chose to Shutdown Meters...")
                        ' Each serial step has its own Try, so a failure (for example the port
                        ' cannot be opened) is reported and the later steps are still attempted,
                        ' and Application.Exit is still reached.
                        Try
                            MSComm1.CommPort = 1
                        Catch ex As Exception

                            MessageBox.Show("CommPort = 1 " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        End Try

                        Try
                            MSComm1.Settings = "9600,N,8,1" ' baud rate, parity, data bits, stop bits

                        Catch ex As Exception
                            MessageBox.Show("Baud Rate, etc. " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try

                        Try
                            MSComm1.PortOpen = True
                        Catch ex As Exception
                            MessageBox.Show("Open Port " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try

                        Try
                            WriteLog(Date.Now & ": Sending O Command. It will Turn off the SMARTLINK after the truck's ignition is turned off.")
                            MSComm1.Output = "O"
                            ' The one-second pause gives the device time to answer the "O" command
                            ' before Input is read, and the reply is written to the meter log.
                            System.Threading.Thread.Sleep(1000)
                            WriteLog(Date.Now & ": " & MSComm1.Input)

                        Catch ex As Exception
                            MessageBox.Show("Send Close Flag " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog(Date.Now & ": Send Close Flag " & ex.Message)
                        End Try

                        Try
                            MSComm1.PortOpen = False
                        Catch ex As Exception
                            MessageBox.Show("Close Port " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                    End If

                End If
                ' Reached whether the user agreed or declined the meter shutdown, and after any
                ' serial errors, because each of those errors is caught above.
                Application.Exit()
            End If

        Catch ex As Exception
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Opens the setup form. Afterwards, if shortcut keys are enabled as "Yes", Menu_Load is run
    ''' again so the button captions follow the current ShowShortCutKey value.
    ''' </summary>
    Private Sub btnSetup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetup.Click
        Dim frm As New MenuSetup
        Try

            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' This runs in Finally, so it happens even if the setup dialog threw. Menu_Load
            ' repeats its database checks before it relabels the buttons.
            If objConfiguration.EnableShortcutkey = "Yes" Then
                Menu_Load(sender, e)
            End If
            If Not frm Is Nothing Then frm.Dispose()
        End Try
    End Sub
    Private Sub btnFileTransfer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFileTransfer.Click
        Dim Frm As New MenuFileTransfer
        Try
            Frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not Frm Is Nothing Then Frm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Opens load fuel only if Inspection reports a completed inspection and an updated billing
    ''' date; otherwise it explains which requirement is missing and returns.
    ''' </summary>
    Private Sub btnLoadFuel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLoadFuel.Click
        Dim Frm As New MenuLoadFuel
        Try
            ' Inspection is called on every click, not cached, so finishing the inspection or the
            ' begin-day step in another form takes effect on the next click.
            Inspection()
            If boolInspectionDone = False Then
                MessageBox.Show("You must complete your vehicle inspection before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Exit Sub inside Try still runs Finally, so the form created above is disposed
                ' even though it was never shown.
                Exit Sub
            End If
            If boolBillingDateUpdated = False Then
                MessageBox.Show("You must update the billing date before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not Frm Is Nothing Then Frm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same inspection and billing-date gate as load fuel, then opens the invoicing form modally.
    ''' </summary>
    Private Sub btnInvoicing_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnInvoicing.Click
        Dim Frm As New MenuInvoicing
        Try
            Inspection()
            If boolInspectionDone = False Then
                MessageBox.Show("You must complete your vehicle inspection before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If boolBillingDateUpdated = False Then
                MessageBox.Show("You must update the billing date before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not Frm Is Nothing Then Frm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same exit sequence as btnExit_ItemClick but without the folder access change; it sends the
    ''' "O" command without waiting and without reading a reply, and serial errors are also written
    ''' to the log.
    ''' </summary>
    Private Sub btnExitEnergyTrac_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExitEnergyTrac.Click
        Try
            If MessageBox.Show("Do you really want to exit the application?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                If objConfiguration.MeterType = 1 Then
                    If MessageBox.Show("You have MID:COM meters and should close" & vbCrLf & "it before exiting the application." & vbCrLf & _
                          "Do you want to close it now?", "Energy Trac", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then

                        Try
                            MSComm1.CommPort = 1
                        Catch ex As Exception
                            MessageBox.Show("CommPort = 1 " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                        End Try

                        Try
                            MSComm1.Settings = "9600,N,8,1" ' baud rate, parity, data bits, stop bits

                        Catch ex As Exception
                            MessageBox.Show("Baud Rate, etc. " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                        End Try

                        Try
                            MSComm1.PortOpen = True
                        Catch ex As Exception
                            MessageBox.Show("Open Port " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog1("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                        End Try

                        Try

                            ' No pause or Input read follows, so any answer from the meter is not
                            ' recorded before the port is closed.
                            MSComm1.Output = "O"
                        Catch ex As Exception
                            WriteLog(Date.Now & ": Sending O Command. It will Turn off the SMARTLINK after the truck's ignition is turned off.")
                            MessageBox.Show("Send Close Flag " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                        End Try

                        Try
                            MSComm1.PortOpen = False
                        Catch ex As Exception
                            MessageBox.Show("Close Port " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                        End Try
                    End If
                End If
                Application.Exit()
            End If
        Catch ex As Exception
            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Customer search is not gated by the inspection or billing-date checks.
    ''' </summary>
    Private Sub btnCustomer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCustomer.ItemClick
        Dim frm As New CustomerSearch
        Try
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not frm Is Nothing Then frm.Dispose()
        End Try
    End Sub

    Private Sub btnTransfers_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTransfers.ItemClick
        Dim Frm As New TransferTicketWrite
        Try
            Inspection()
            If boolInspectionDone = False Then
                MessageBox.Show("You must complete your vehicle inspection before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If boolBillingDateUpdated = False Then
                MessageBox.Show("You must update the billing date before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' The mode is stored in the shared configuration before the dialog opens, so the
            ' transfer form reads "Transfer" and not a value left over from another caller.
            objConfiguration.TransferOrLFPA = "Transfer"
            Frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not Frm Is Nothing Then Frm.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Gated like the other work screens before the payment form opens.
    ''' </summary>
    Private Sub btnPayment_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayment.ItemClick
        Dim Frm As New ReceivePayment
        Try
            Inspection()
            If boolInspectionDone = False Then
                MessageBox.Show("You must complete your vehicle inspection before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If boolBillingDateUpdated = False Then
                MessageBox.Show("You must update the billing date before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not Frm Is Nothing Then Frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Gated like the other work screens, with the wait cursor shown while the invoice form is
    ''' created and shown.
    ''' </summary>
    Private Sub btnTickets_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTickets.ItemClick
        Dim Frm As New Invoice
        Try
            Inspection()
            ' Set after Inspection, but Finally restores the cursor on every path, including the
            ' two early exits.
            Me.Cursor = Cursors.WaitCursor
            If boolInspectionDone = False Then
                MessageBox.Show("You must complete your vehicle inspection before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If boolBillingDateUpdated = False Then
                MessageBox.Show("You must update the billing date before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not Frm Is Nothing Then Frm.Dispose()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Gated like the other work screens; Finally restores the cursor and disposes the form even on
    ''' an early exit.
    ''' </summary>
    Private Sub btnLoadTruck_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLoadTruck.ItemClick
        Dim Frm As New TankwagonLoadViaBulkPlant
        Try
            Inspection()
            Me.Cursor = Cursors.WaitCursor
            If boolInspectionDone = False Then
                MessageBox.Show("You must complete your vehicle inspection before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If boolBillingDateUpdated = False Then
                MessageBox.Show("You must update the billing date before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
           WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not Frm Is Nothing Then Frm.Dispose()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Refreshes the inspection and day-state values from the configuration object and turns them
    ''' into the two gate flags that the gated handlers read right after the call.
    ''' </summary>
    Sub Inspection()
        Try
            ' Must run before the checks below, because InspectionDone, EndDay and BeginDay are
            ' read from the configuration object right after it.
            objConfiguration.CheckInspection()
            If objConfiguration.InspectionDone = "Y" Then
                boolInspectionDone = True
            Else
                boolInspectionDone = False
            End If

            ' Billing is blocked only in the state where end of day is "T" and begin day is "F".
            ' For example, EndDay "T" with BeginDay "T", or EndDay "F" with any BeginDay, sets the
            ' flag True.
            If objConfiguration.EndDay = "T" And objConfiguration.BeginDay = "F" Then
                boolBillingDateUpdated = False
            Else
                boolBillingDateUpdated = True
            End If
        Catch ex As Exception
            ' If an exception is caught, both flags keep whatever they held before, so a
            ' first-call failure leaves the gated screens refused.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Loads the driver's route list, lets the user pick one route in a lookup dialog, and opens
    ''' the customer route form only if the configuration records that an item was selected.
    ''' </summary>
    Private Sub btnRoutes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRoutes.ItemClick
        Dim ds As New DataSet, Frm As CustomerRoute
        Dim Lookup As New Lookup
        Dim frm1 As New CustomerRoute
        Frm = frm1

        Try
            'First, Clear out old data for route list and start over.
            ' This is required to verify that data is available in the tables.
            If Not ds Is Nothing Then
                If ds.Tables.Contains("tblRouteList") Then
                    ds.Tables("tblRouteList").Rows.Clear()
                End If
            End If

            Try
                ' A failure is shown and logged here, and execution goes on, so the table check
                ' below decides whether anything more happens.
                If Not objConfiguration.GetDriverRouteList(ds, strErrmsg) Then Throw New Exception(strErrmsg)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try


            ' If no route table was produced, the method ends without a message; an empty table
            ' gets the "no records" message instead.
            If ds.Tables.Contains("tblRouteList") Then
                If ds.Tables("tblRouteList").Rows.Count > 0 Then
                    ' Each row shows its "route" column, and its "dmpat" column is the value
                    ' member; MultiSelectionMode False limits the choice to one row.
                    Lookup.LookupDataTable = ds.Tables("tblRouteList")
                    Lookup.DisplayMember = "route"
                    Lookup.ValueMember = "dmpat"
                    Lookup.MultiSelectionMode = False
                    Lookup.FormText = "Route Selection"
                    Lookup.MultiSelectionMode = False
                    Lookup.ShowDialog()
                    ' The lookup reports the selection through the shared configuration, not
                    ' through a dialog result, so closing it without a choice leaves the route
                    ' form unopened.
                    If objConfiguration.ListItemSelected Then

                        Frm.ShowInTaskbar = False
                        Frm.ShowDialog()

                    End If
                Else

                    MessageBox.Show("There were no records found in the route table. You have to select the routes for the day to be able to view them.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Frm and frm1 are the same object, so disposing Frm releases the route form; the
            ' lookup is disposed as well.
            If Not Lookup Is Nothing Then Lookup.Dispose()
            If Not Frm Is Nothing Then Frm.Dispose()
        End Try

    End Sub

    Private Sub btnAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        Dim frm As New About
        Try
            frm.ShowInTaskbar = False
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not frm Is Nothing Then frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the compiled help file from the HelpFiles folder under the program's startup folder;
    ''' if it fails, the error is only logged.
    ''' </summary>
    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            System.Windows.Forms.Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm")
        Catch ex As Exception
            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Catches F7 before normal key handling and sends it straight to OnKeyDown, so it reaches
    ''' Menu_KeyDown and the tickets button even when a child control has focus. Every other key
    ''' goes through the base processing.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keydata As System.Windows.Forms.Keys) As Boolean
        Try
            If keydata = Keys.F7 Then
                ' Returning True marks F7 as handled, so no control sees it a second time. If an
                ' exception is caught, the function returns the default False.
                OnKeyDown(New System.Windows.Forms.KeyEventArgs(keydata))
                Return True
            Else
                Return MyBase.ProcessCmdKey(msg, keydata)
            End If
        Catch ex As Exception
            WriteLog("Menu: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Function

    ''' <summary>
    ''' Creates the Meterlogs folder if needed and opens a file for the current day for writing,
    ''' storing the stream and writer in the shared fields for WriteLog.
    ''' </summary>
    Public Sub OpenFile()
        Dim strFileName As String
        Try
            If System.IO.Directory.Exists(Application.StartupPath & "\Meterlogs") = False Then System.IO.Directory.CreateDirectory(Application.StartupPath & "\Meterlogs")
            ' Slashes in the short date become underscores so the date can be used in a file name,
            ' and entries from the same day share one file.
            strFileName = Application.StartupPath & "\Meterlogs\" & "MeterError-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            ' An existing file is opened in Append mode so earlier entries from the same day are
            ' kept.
            If File.Exists(strFileName) Then
                fileStream = New FileStream(strFileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFileName, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Writes one entry followed by a separator line to the Meterlogs file, opening and closing the
    ''' file around the write so nothing stays locked between entries.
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
    ''' Closing the writer flushes buffered text to disk; a failure shows the same generic log error
    ''' message as the other log methods.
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
    ''' Returns True only when the instance accepts a Windows-authenticated connection to master and
    ''' reports a major version of 10 or more; any connection or parse failure returns False.
    ''' </summary>
    Private Function isSQL2008Exist(ByVal strInstanceName As String) As Boolean
        Dim conn As SqlConnection = Nothing
        Try
            ' Connecting to master tests the instance itself, whether or not the working database
            ' exists.
            Dim ConnString As String = "Data Source=" & strInstanceName & ";" & "Database=" & "master" & ";" & "Integrated Security=SSPI;"

            conn = New SqlConnection(ConnString)
            conn.Open()
            Dim n As Integer
            Dim m As String
            m = conn.ServerVersion
            ' ServerVersion is a dotted string, and only the part before the first dot is used: a
            ' major part of 9 gives False, and 10 or more gives True.
            n = CInt(m.Split("."c)(0))
            If n < 10 Then
                Return False
            Else
                Return True
            End If

        Catch sqlex As SqlException
            Return False
        Catch ex As Exception
            Return False
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
            If Not conn Is Nothing Then
                conn.Dispose()

            End If
        End Try

    End Function
    ''' <summary>
    ''' Returns True when the working database in strDBName on the given instance opens under
    ''' Windows authentication; any exception, such as a missing database or a refused login,
    ''' returns False.
    ''' </summary>
    Private Function isDBExist(ByVal strInstanceName As String) As Boolean
        Dim conn As SqlConnection = Nothing
        Try
            Dim ConnString As String = "Data Source= " & strInstanceName & ";" & "Database=" & strDBName & ";" & "Integrated Security=SSPI;"

            conn = New SqlConnection(ConnString)
            conn.Open()

            Return True

        Catch ex As Exception
            Return False
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
            If Not conn Is Nothing Then
                conn.Dispose()

            End If
        End Try

    End Function

    ''' <summary>
    ''' Repeats the menu setup from Menu_Load without its database checks and then runs the
    ''' primary-table check once the form is visible. Any exception here is swallowed without a
    ''' message or log entry.
    ''' </summary>
    Private Sub Menu_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            lblVersion.Caption = "Energy Trac Version: " & objConfiguration.VersionNumber
            lblCompany.Text = objConfiguration.prptCoopName
            Me.Focus()

            BarManager1.AllowCustomization = False
            BarManager1.AllowQuickCustomization = False
            BarManager1.AllowShowToolbarsPopup = False

            Me.Cursor = Cursors.WaitCursor
            objConfiguration.TestTiming = objConfiguration.TestTiming & vbCrLf & "Menu Form load start :" & Date.Now.ToString
            objConfiguration.TestTiming = objConfiguration.TestTiming & vbCrLf & "Config Data Loaded:" & Date.Now.ToString
            lblDate.Text = Date.Today.ToString("d")
            lblTime.Text = Date.Now.ToString("hh:mm tt")
            lblCompany.Text = objConfiguration.prptCoopName


            Timer1.Enabled = True 'start the timer

            objConfiguration.TestTiming = objConfiguration.TestTiming & vbCrLf & "End:" & Date.Now.ToString
            objConfiguration.GetRecentCustomers(objConfiguration.RecentCustomerRange)

            lblVersion.Caption = "Energy Trac Version: " & objConfiguration.VersionNumber
            lblCopyright.Caption = "© " & objConfiguration.Copyright

            If objConfiguration.ShowShortCutKey = True Then
                btnBeginDay.Text = " 1 -  Begin Day Procedure && Route Selection"
                btnInvoicing.Text = " 2 -   Invoicing, Receipt && Transfer Options"
                btnLoadFuel.Text = " 3 -   Load Fuel && Bulk Plant Operations"
                btnEndOfDay.Text = " 4 -   End of Day Procedures"
                btnSetup.Text = " 5 -   Setup && Utilities"
                btnFileTransfer.Text = " 6 -   File Transfer"
                btnDisplayFiles.Text = " 7 -   Display Files"
                btnExitEnergyTrac.Text = "Esc -   Exit Energy Trac"
                btnTransfers.Caption = " F5 - Transfers"
                btnPayment.Caption = " F6 - Payment"
                btnTickets.Caption = " F7 - Tickets"
                btnLoadTruck.Caption = " F8 - Load Truck"
                btnCustomer.Caption = " F9 - Customer"
                btnRoutes.Caption = " F10 - Routes"
                btnExit.Caption = " Esc - Exit"

            Else
                btnBeginDay.Text = " Begin Day Procedure && Route Selection"
                btnInvoicing.Text = "  Invoicing, Receipt && Transfer Options"
                btnLoadFuel.Text = "  Load Fuel && Bulk Plant Operations"
                btnEndOfDay.Text = "  End of Day Procedures"
                btnSetup.Text = "  Setup && Utilities"
                btnFileTransfer.Text = "  File Transfer"
                btnDisplayFiles.Text = "  Display Files"
                btnExitEnergyTrac.Text = "  Exit Energy Trac"
                btnTransfers.Caption = "Transfers"
                btnPayment.Caption = "Payment"
                btnTickets.Caption = "Tickets"
                btnLoadTruck.Caption = "Load Truck"
                btnCustomer.Caption = "Customer"
                btnRoutes.Caption = "Routes"
                btnExit.Caption = "Exit"
            End If

            ' Runs after the labels and captions are set, so the empty-table warning appears over
            ' a fully painted menu.
            CheckReceiveCounts()
            Me.Cursor = Cursors.Default

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as OpenFile but for the general application log in the ETLogs folder, with one file per
    ''' day named the same way.
    ''' </summary>
    Public Sub OpenFile1()
        Dim strFileName As String
        Try
            If System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") = False Then System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            strFileName = Application.StartupPath & "\ETLogs\" & "ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(strFileName) Then
                fileStream = New FileStream(strFileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFileName, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike WriteLog, this prefixes each entry with the current date and time, because the
    ''' callers' messages carry no time of their own.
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
    ''' Closes the ETLogs writer and stream that OpenFile1 stored in the shared fields.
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
    ''' Builds a stack trace with file information from the exception and returns the source line
    ''' number of its last frame as text for the log messages.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As System.Exception) As String
        Try
            Dim st As New StackTrace(ex1, True)
            ' The last frame is the outermost method in the exception's trace, which for these
            ' callers is usually the handler that caught it, not the method that threw.
            Dim sf As StackFrame = st.GetFrame(st.FrameCount - 1)
            ' Without debug symbols the file line number is 0, so the logs then show "0" and not a
            ' real line.
            Dim iLineNumber As Integer = sf.GetFileLineNumber()
            Return Convert.ToString(iLineNumber)
        Catch Exp As Exception
            ' Reached if the trace has no usable frame; the text goes into the log line in place
            ' of a number.
            Return "Line Number not found."

        End Try
    End Function
End Class
