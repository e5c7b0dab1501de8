' Runs a delivery against one or two meters through clsMeterInterface. It polls switch positions
' and amounts in a loop until each active meter reaches its end position and reports a delivery
' status of 0. It then passes the recorded gross and net snapshots to LCRprocessMeterBlock and
' closes the form. GetDeliveryDataLcr calls DoEvents so that fields such as boolAbortPressed,
' boolEscPressed and boolInterrupt, which are set outside the method, can stop the run between
' polls. Every early exit clears the interface's MeterValues and MeterBlock and calls
' WriteLastUsed before closing the form, and FindLineNumber supplies the line-number text for each
' logged exception.
Imports RenroRia

Partial Public Class InvoiceMeter
    Inherits Energy_Trac._Base

    ''' <summary>
    ''' Drives the whole delivery. It chooses a single-meter or two-meter loop from boolUseMeter1
    ''' and boolUseMeter2, records snapshots while the switch moves through positions 1, 2 and 3,
    ''' waits for the delivery status to return to 0, and then hands both snapshot tables on. It
    ''' closes the form on every path, including errors, so callers should expect the form to be
    ''' gone when it returns.
    ''' </summary>
    Private Sub GetDeliveryDataLcr()
        Dim DoneMeter1 As Boolean
        Dim DoneMeter2 As Boolean
        ' Holds the last value from GetSwitchStatus for meter 1. Position 1 arms recording, 2
        ' records one snapshot once armed, 3 records the final snapshot, and 999 is treated as
        ' fatal; any other value is ignored and polling continues.
        Dim CheckSwitch As Integer
        Dim CheckSwitch2 As Integer
        ' Polled after the switch loop ends; a value of 0 marks that meter's delivery as finished.
        Dim DeliveryStatus As Integer
        Dim GotMeterData As Boolean
        ' Limits position 2 to one snapshot per arming. It is set after the first position-2 read
        ' and cleared again whenever the switch returns to position 1.
        Dim FoundIt As Boolean
        Dim FoundIt2 As Boolean
        ' Rows 0 to 100 hold one snapshot each, with column 1 as gross and column 2 as net, both
        ' as the raw strings the meter returns. Column 0 is never written. A 102nd row would index
        ' past 100, throw, and end in the outer Catch, which closes the meter and the form.
        Dim MeterBlockGasoline(100, 2) As String
        Dim MeterBlockDistillate(100, 2) As String

        Try
            Dim CheckCounterGasoline As Integer = 0
            Dim CheckCounterDistillate As Integer = 0
            ' Keeps the outer loop running until both done flags are True. For each meter
            ' selection handled below, one pass sets both flags, so the loop normally runs once.
            GotMeterData = True

            ' boolPrintCheck starts False so that readings at positions 2 and 3 are ignored until
            ' the switch has been seen at position 1.
            boolPrintCheck = False

            ' A meter that is not in use starts as done, so the final check that ends the outer
            ' loop waits only on the meters in use.
            If boolUseMeter1 = True And boolUseMeter2 = False Then
                DoneMeter1 = False
                DoneMeter2 = True
            ElseIf boolUseMeter1 = False And boolUseMeter2 = True Then
                DoneMeter1 = True
                DoneMeter2 = False
            ElseIf boolUseMeter1 = True And boolUseMeter2 = True Then
                DoneMeter1 = False
                DoneMeter2 = False
            End If

            Do While GotMeterData = True
                ' The emergency label and button stay visible and focused for the whole polling
                ' phase and are hidden again once both meters are done.
                lblEmergency.Visible = True
                lblEmergency.Enabled = True
                btnCommand3.Visible = True
                btnCommand3.Enabled = True
                btnCommand3.Focus()
                ' In the single-meter path, the inner loop polls meter 1 until its switch reaches
                ' position 3, and then the code waits for its delivery status to become 0.
                If boolUseMeter1 = True And boolUseMeter2 = False Then 'this is used for only meter 1
                    SetScreenDisplayLcr()
                    ' Repaints the form after SetScreenDisplayLcr so that the new layout shows
                    ' before the tight polling loop starts.
                    Me.Refresh()

                    ' Each pass checks abort first, refreshes the displayed amount, offers the Esc
                    ' abort and then reads the switch; only position 3 after arming leaves the
                    ' loop normally.
                    Do While 1 = 1
                        ' boolAbortPressed is set outside this method; the DoEvents calls in this
                        ' loop let queued UI events run so the flag can change between passes.
                        If boolAbortPressed = True Then
                            clsMeterInterface.MeterValues = Nothing
                            clsMeterInterface.MeterBlock = Nothing
                            WriteLastUsed()
                            ' The close is wrapped so that a failing LCP02Close is logged and
                            ' CloseFile is called, after which the form still closes.
                            Try
                                WriteLog(Date.Now & ":Closing the meter operation.")

                                bytReturnStatus = clsMeterInterface.LCP02Close()
                            Catch ex As Exception
                                WriteLog("Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
                                CloseFile()
                            End Try
                            Me.Close()
                            Exit Sub
                        End If
                        ' Lets pending UI events run, including any handlers that set the abort
                        ' and Esc flags.
                        System.Windows.Forms.Application.DoEvents()
                        ' Shows the net amount when it is nonzero and the gross amount otherwise,
                        ' both divided by 10. Example: a net string of "1234" shows as " 123.4",
                        ' because Str adds a leading space for positive numbers. A net of "0" or a
                        ' non-numeric string gives a Val of 0, so the gross is shown instead.
                        If Val(clsMeterInterface.GetMeterNetAmount(1)) / 10 <> 0 Then
                            txtGasolineSummary.Text = Str(Val(clsMeterInterface.GetMeterNetAmount(1)) / 10)
                        Else
                            txtGasolineSummary.Text = Str(Val(clsMeterInterface.GetMeterGrossAmount(1)) / 10)
                        End If
                        txtGasolineSummary.Refresh()
                        ' The Esc prompt is offered only while boolInterrupt is True. Position 1
                        ' sets boolInterrupt to False, so once a delivery is in progress Esc no
                        ' longer prompts unless boolInterrupt becomes True again.
                        If boolInterrupt = True Then
                            If boolEscPressed = True Then
                                If MessageBox.Show("You have pressed the Close key which will allow you to abort the delivery." & vbCrLf & "Do you want to abort?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                                    ' Answering Yes calls CancelDeliveryLCR instead of LCP02Close,
                                    ' then clears the interface arrays and closes the form.
                                    ' Answering No clears boolEscPressed so that the prompt is not
                                    ' shown again for the same key press.
                                    CancelDeliveryLCR()
                                    clsMeterInterface.MeterValues = Nothing
                                    clsMeterInterface.MeterBlock = Nothing
                                    WriteLastUsed()
                                    WriteLastUsed()

                                    Me.Close()
                                    Exit Sub
                                Else
                                    boolEscPressed = False
                                End If
                            End If
                        End If
                        ' An exception from GetSwitchStatus here is logged and does not end the
                        ' loop. CheckSwitch keeps its value from the previous pass (0 on the first
                        ' pass), so the previous position's branch runs again.
                        Try
                            CheckSwitch = GetSwitchStatus(1)
                        Catch ex As Exception
                            WriteLog("Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
                            CloseFile()
                        End Try

                        ' 999 is the only switch value that aborts the run. The user is told to
                        ' enter the reading by hand, the meter is closed and the form closes
                        ' without processing any snapshots.
                        If CheckSwitch = 999 Then
                            MessageBox.Show("A fatal error has occurred during the switch position check and processing cannot continue. (Meter #1) You will have to enter the meter reading in the invoice.", "Fatal Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            clsMeterInterface.MeterBlock = Nothing
                            clsMeterInterface.MeterValues = Nothing
                            WriteLastUsed()
                            WriteLog(Date.Now & ": Closing the meter operation.")
                            bytReturnStatus = clsMeterInterface.LCP02Close()

                            Me.Close()
                            Exit Sub
                        ElseIf CheckSwitch = 1 Then

                            ' Position 1 arms recording, clears the Esc interrupt and resets
                            ' FoundIt so that the next position 2 may record a new snapshot.
                            boolPrintCheck = True 'set print flag for switch handling
                            boolInterrupt = False
                            FoundIt = False
                            lblMessage.Text = "Delivery in Progress....."
                            WriteLog(Date.Now & ": Delivery in Progress.....")
                            System.Windows.Forms.Application.DoEvents()
                        ElseIf CheckSwitch = 2 And boolPrintCheck = True Then
                            If FoundIt = False Then
                                ' The first snapshot goes to row 0 when nothing has been recorded
                                ' yet; later ones are appended only when gross or net differs from
                                ' the last recorded row. Example: rows 0 and 1 hold ("500","480")
                                ' and ("900","870") and the counter is 2. A read of ("900","870")
                                ' adds nothing, while ("950","870") goes to row 2 and the counter
                                ' becomes 3.
                                If CheckCounterGasoline = 0 And (MeterBlockGasoline(0, 1) = "" And MeterBlockGasoline(0, 2) = "") Then
                                    MeterBlockGasoline(0, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                    MeterBlockGasoline(0, 2) = clsMeterInterface.GetMeterNetAmount(1)
                                    CheckCounterGasoline = CheckCounterGasoline + 1

                                ElseIf MeterBlockGasoline(CheckCounterGasoline - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(1) Or MeterBlockGasoline(CheckCounterGasoline - 1, 2) <> clsMeterInterface.GetMeterNetAmount(1) Then
                                    ' Gross and net are read from the meter again here rather than
                                    ' reused from the comparison, so the stored pair is the latest
                                    ' read.
                                    MeterBlockGasoline(CheckCounterGasoline, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                    MeterBlockGasoline(CheckCounterGasoline, 2) = clsMeterInterface.GetMeterNetAmount(1)
                                    CheckCounterGasoline = CheckCounterGasoline + 1
                                End If
                                ' Set whether or not a row was added, so further position-2 passes
                                ' add nothing until position 1 is seen again.
                                FoundIt = True
                            End If
                        ElseIf CheckSwitch = 3 And boolPrintCheck = True Then
                            ' Position 3 writes the final reading at row CheckCounterGasoline
                            ' without advancing the counter. With a counter above 0 it writes only
                            ' if the reading differs from the last row; with a counter of 0 it
                            ' always writes row 0. Example: with a counter of 2, a changed reading
                            ' fills row 2, while an unchanged reading leaves row 2 empty.
                            If CheckCounterGasoline > 0 Then
                                If MeterBlockGasoline(CheckCounterGasoline - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(1) Or MeterBlockGasoline(CheckCounterGasoline - 1, 2) <> clsMeterInterface.GetMeterNetAmount(1) Then
                                    Dim CheckNET As String
                                    MeterBlockGasoline(CheckCounterGasoline, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                    MeterBlockGasoline(CheckCounterGasoline, 2) = clsMeterInterface.GetMeterNetAmount(1)
                                    CheckNET = clsMeterInterface.GetMeterSale(1)
                                End If
                            Else
                                MeterBlockGasoline(CheckCounterGasoline, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                MeterBlockGasoline(CheckCounterGasoline, 2) = clsMeterInterface.GetMeterNetAmount(1)
                            End If
                            Exit Do
                        End If
                    Loop
                    ' Hides the gasoline display once the switch has reached its end position.
                    picGasoline.Visible = False
                    lblGasolinePicture.Visible = False
                    Label6.Visible = False
                    txtGasolineSummary.Visible = False
                    Label6.Enabled = False
                    txtGasolineSummary.Enabled = False
                    ' Polls the delivery status until it returns 0 and then marks meter 1 done.
                    ' This loop has no other exit and makes no DoEvents call, so the abort and Esc
                    ' flags are not checked while it waits.
                    Do While 1 = 1
                        DeliveryStatus = clsMeterInterface.GetDeliveryStatus(1)
                        If DeliveryStatus = 0 Then
                            DoneMeter1 = True
                            Exit Do
                        End If
                    Loop
                End If

                ' The meter-2-only path mirrors the meter-1 path, using meter index 2, the
                ' distillate table and txtDistillateSummary.
                If boolUseMeter2 = True And boolUseMeter1 = False Then 'this is used for only meter 2
                    SetScreenDisplayLcr()
                    ' DoEvents is used here where the meter-1 path calls Me.Refresh; both let the
                    ' new layout appear before polling starts.
                    System.Windows.Forms.Application.DoEvents()

                    Do While 1 = 1
                        If boolAbortPressed = True Then
                            clsMeterInterface.MeterValues = Nothing
                            clsMeterInterface.MeterBlock = Nothing
                            WriteLastUsed()
                            ' Unlike the meter-1 abort, LCP02Close is not wrapped here. A failure
                            ' goes to the outer Catch, which calls LCP02Close again inside its own
                            ' Try.
                            bytReturnStatus = clsMeterInterface.LCP02Close()
                            Me.Close()
                            Exit Sub
                        End If
                        System.Windows.Forms.Application.DoEvents()
                        If Val(clsMeterInterface.GetMeterNetAmount(2)) / 10 <> 0 Then
                            txtDistillateSummary.Text = Str(Val(clsMeterInterface.GetMeterNetAmount(2)) / 10)
                        Else
                            txtDistillateSummary.Text = Str(Val(clsMeterInterface.GetMeterGrossAmount(2)) / 10)
                        End If
                        txtDistillateSummary.Refresh()
                        If boolInterrupt = True Then
                            If boolEscPressed = True Then
                                If MessageBox.Show("You have pressed the ESC key which will allow you to abort the delivery." & vbCrLf & "Do you want to abort?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                                    CancelDeliveryLCR()
                                    clsMeterInterface.MeterValues = Nothing
                                    clsMeterInterface.MeterBlock = Nothing
                                    WriteLastUsed()
                                    Me.Close()
                                    Exit Sub
                                Else
                                    boolEscPressed = False
                                End If
                            End If
                        End If

                        ' GetSwitchStatus(2) has no local Try here, so an exception goes to the
                        ' outer Catch, which logs it, closes the meter and closes the form.
                        CheckSwitch2 = GetSwitchStatus(2)
                        ' Uses the same fatal handling as meter 1, without the log entry written
                        ' there.
                        If CheckSwitch2 = 999 Then
                            MessageBox.Show("A fatal error has occurred during the switch position check and processing cannot continue. (Meter #2) You will have to enter the meter reading in the invoice.", "Fatal Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            clsMeterInterface.MeterBlock = Nothing
                            clsMeterInterface.MeterValues = Nothing
                            WriteLastUsed()
                            bytReturnStatus = clsMeterInterface.LCP02Close()
                            Me.Close()
                            Exit Sub
                        ElseIf CheckSwitch2 = 1 Then
                            ' The meter-2-only path shares boolPrintCheck and FoundIt with the
                            ' meter-1-only path; the two paths never run in the same pass because
                            ' their conditions exclude each other.
                            boolPrintCheck = True 'set print flag for switch handling
                            boolInterrupt = False
                            FoundIt = False
                            lblMessage.Text = "Delivery in Progress....."
                            WriteLog(Date.Now & ": Delivery in Progress.....")
                            System.Windows.Forms.Application.DoEvents()
                        ElseIf CheckSwitch2 = 2 And boolPrintCheck = True Then
                            If FoundIt = False Then
                                ' Uses the same snapshot rule as meter 1: row 0 first, then a new
                                ' row only when gross or net has changed since the last row.
                                If CheckCounterDistillate = 0 And (MeterBlockDistillate(0, 1) = "" And MeterBlockDistillate(0, 2) = "") Then
                                    MeterBlockDistillate(0, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                    MeterBlockDistillate(0, 2) = clsMeterInterface.GetMeterNetAmount(2)
                                    CheckCounterDistillate = CheckCounterDistillate + 1

                                ElseIf MeterBlockDistillate(CheckCounterDistillate - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(2) Or MeterBlockDistillate(CheckCounterDistillate - 1, 2) <> clsMeterInterface.GetMeterNetAmount(2) Then
                                    MeterBlockDistillate(CheckCounterDistillate, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                    MeterBlockDistillate(CheckCounterDistillate, 2) = clsMeterInterface.GetMeterNetAmount(2)

                                    CheckCounterDistillate = CheckCounterDistillate + 1
                                End If
                                FoundIt = True
                            End If
                        ElseIf CheckSwitch2 = 3 And boolPrintCheck = True Then
                            ' The final reading goes to row CheckCounterDistillate without
                            ' advancing the counter. When rows already exist, it is written only
                            ' if it differs from the last row.
                            If CheckCounterDistillate > 0 Then
                                If MeterBlockDistillate(CheckCounterDistillate - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(2) Or MeterBlockDistillate(CheckCounterDistillate - 1, 2) <> clsMeterInterface.GetMeterNetAmount(2) Then

                                    MeterBlockDistillate(CheckCounterDistillate, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                    MeterBlockDistillate(CheckCounterDistillate, 2) = clsMeterInterface.GetMeterNetAmount(2)

                                End If
                            Else

                                MeterBlockDistillate(CheckCounterDistillate, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                MeterBlockDistillate(CheckCounterDistillate, 2) = clsMeterInterface.GetMeterNetAmount(2)

                            End If
                            Exit Do
                        End If
                    Loop
                    picDistillate.Visible = False
                    lblDistillatePicture.Visible = False
                    Label7.Visible = False
                    txtDistillateSummary.Visible = False
                    Label7.Enabled = False
                    txtDistillateSummary.Enabled = False
                    ' Waits for meter 2's delivery status to reach 0 before marking it done; the
                    ' loop has no other exit.
                    Do While 1 = 1
                        DeliveryStatus = clsMeterInterface.GetDeliveryStatus(2)
                        If DeliveryStatus = 0 Then
                            DoneMeter2 = True
                            Exit Do
                        End If
                    Loop
                End If


                ' Both arming flags are cleared before the two-meter path, so neither meter
                ' records until its own switch has been seen at position 1.
                boolPrintCheck = False 'reset print flag
                boolPrintCheck2 = False 'reset print flag

                ' In the two-meter loop, boolPrintCheck arms meter 1 and boolPrintCheck2 arms
                ' meter 2, and FoundIt and FoundIt2 limit each meter's position-2 snapshots.
                If boolUseMeter1 = True And boolUseMeter2 = True Then

                    ' In the two-meter path, both switches are polled in one loop, so either meter
                    ' may be at any position while the other is delivering.
                    SetScreenDisplayLcr()
                    ' Unlike the single-meter loops, position 3 does not leave this loop. It sets
                    ' that meter's done flag, and the loop exits only when both flags are set.
                    Do While 1 = 1
                        If boolAbortPressed = True Then
                            clsMeterInterface.MeterValues = Nothing
                            clsMeterInterface.MeterBlock = Nothing
                            WriteLastUsed()
                            bytReturnStatus = clsMeterInterface.LCP02Close()
                            Me.Close()
                            Exit Sub
                        End If
                        System.Windows.Forms.Application.DoEvents()
                        ' Both displays use the same net-else-gross rule as the single-meter
                        ' paths. No Refresh call is made here, so they repaint when the next
                        ' DoEvents runs.
                        If Val(clsMeterInterface.GetMeterNetAmount(1)) / 10 <> 0 Then
                            txtGasolineSummary.Text = Str(Val(clsMeterInterface.GetMeterNetAmount(1)) / 10)
                        Else
                            txtGasolineSummary.Text = Str(Val(clsMeterInterface.GetMeterGrossAmount(1)) / 10)
                        End If
                        If Val(clsMeterInterface.GetMeterNetAmount(2)) / 10 <> 0 Then
                            txtDistillateSummary.Text = Str(Val(clsMeterInterface.GetMeterNetAmount(2)) / 10)
                        Else
                            txtDistillateSummary.Text = Str(Val(clsMeterInterface.GetMeterGrossAmount(2)) / 10)
                        End If
                        If boolInterrupt = True Then
                            If boolEscPressed = True Then
                                If MessageBox.Show("You have pressed the ESC key which will allow you to abort the delivery." & vbCrLf & "Do you want to abort?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                                    CancelDeliveryLCR()
                                    clsMeterInterface.MeterValues = Nothing
                                    clsMeterInterface.MeterBlock = Nothing
                                    WriteLastUsed()
                                    Me.Close()
                                    Exit Sub
                                Else
                                    boolEscPressed = False
                                End If
                            End If
                        End If
                        ' This call is not wrapped in a local Try, unlike the meter-1-only path,
                        ' so an exception here goes to the outer Catch.
                        CheckSwitch = GetSwitchStatus(1)
                        If CheckSwitch = 999 Then
                            MessageBox.Show("A fatal error has occurred during the switch position check and processing cannot continue. (Meter #1) You will have to enter the meter reading in the invoice.", "Fatal Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            clsMeterInterface.MeterBlock = Nothing
                            clsMeterInterface.MeterValues = Nothing
                            WriteLastUsed()
                            bytReturnStatus = clsMeterInterface.LCP02Close()
                            Me.Close()
                            Exit Sub
                        ElseIf CheckSwitch = 1 Then
                            ' Sets only meter 1's arming flag and FoundIt. Meter 2 uses
                            ' boolPrintCheck2 and FoundIt2, so each switch arms independently,
                            ' while either meter reaching position 1 clears boolInterrupt.
                            boolPrintCheck = True 'set print flag for switch handling
                            boolInterrupt = False
                            FoundIt = False
                            lblMessage.Text = "Delivery in Progress....."
                            System.Windows.Forms.Application.DoEvents()
                        ElseIf CheckSwitch = 2 And boolPrintCheck = True Then
                            If FoundIt = False Then
                                If CheckCounterGasoline = 0 And (MeterBlockGasoline(0, 1) = "" And MeterBlockGasoline(0, 2) = "") Then
                                    MeterBlockGasoline(0, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                    MeterBlockGasoline(0, 2) = clsMeterInterface.GetMeterNetAmount(1)
                                    CheckCounterGasoline = CheckCounterGasoline + 1

                                ElseIf MeterBlockGasoline(CheckCounterGasoline - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(1) Or MeterBlockGasoline(CheckCounterGasoline - 1, 2) <> clsMeterInterface.GetMeterNetAmount(1) Then
                                    MeterBlockGasoline(CheckCounterGasoline, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                    MeterBlockGasoline(CheckCounterGasoline, 2) = clsMeterInterface.GetMeterNetAmount(1)
                                    CheckCounterGasoline = CheckCounterGasoline + 1
                                End If
                                FoundIt = True
                            End If
                        ElseIf CheckSwitch = 3 And boolPrintCheck = True Then
                            If CheckCounterGasoline > 0 Then
                                If MeterBlockGasoline(CheckCounterGasoline - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(1) Or MeterBlockGasoline(CheckCounterGasoline - 1, 2) <> clsMeterInterface.GetMeterNetAmount(1) Then

                                    MeterBlockGasoline(CheckCounterGasoline, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                    MeterBlockGasoline(CheckCounterGasoline, 2) = clsMeterInterface.GetMeterNetAmount(1)

                                End If
                            Else

                                MeterBlockGasoline(CheckCounterGasoline, 1) = clsMeterInterface.GetMeterGrossAmount(1)
                                MeterBlockGasoline(CheckCounterGasoline, 2) = clsMeterInterface.GetMeterNetAmount(1)

                            End If
                            ' DoneMeter1 stays True from here on, even though meter 1 is still
                            ' polled and its switch may move again.
                            DoneMeter1 = True
                        End If
                        ' Meter 2 is read on every pass after meter 1, even once DoneMeter1 is
                        ' set.
                        CheckSwitch2 = GetSwitchStatus(2)

                        If CheckSwitch2 = 999 Then
                            MessageBox.Show("A fatal error has occurred during the switch position check and processing cannot continue. (Meter #2) You will have to enter the meter reading in the invoice.", "Fatal Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            clsMeterInterface.MeterBlock = Nothing
                            clsMeterInterface.MeterValues = Nothing
                            WriteLastUsed()
                            bytReturnStatus = clsMeterInterface.LCP02Close()
                            Me.Close()
                            Exit Sub
                        ElseIf CheckSwitch2 = 1 Then
                            boolPrintCheck2 = True 'set print flag for switch handling
                            boolInterrupt = False
                            FoundIt2 = False
                            lblMessage.Text = "Delivery in Progress....."
                            System.Windows.Forms.Application.DoEvents()
                        ElseIf CheckSwitch2 = 2 And boolPrintCheck2 = True Then
                            If FoundIt2 = False Then
                                If CheckCounterDistillate = 0 And (MeterBlockDistillate(0, 1) = "" And MeterBlockDistillate(0, 2) = "") Then
                                    MeterBlockDistillate(0, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                    MeterBlockDistillate(0, 2) = clsMeterInterface.GetMeterNetAmount(2)
                                    CheckCounterDistillate = CheckCounterDistillate + 1

                                ElseIf MeterBlockDistillate(CheckCounterDistillate - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(2) Or MeterBlockDistillate(CheckCounterDistillate - 1, 2) <> clsMeterInterface.GetMeterNetAmount(2) Then
                                    MeterBlockDistillate(CheckCounterDistillate, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                    MeterBlockDistillate(CheckCounterDistillate, 2) = clsMeterInterface.GetMeterNetAmount(2)
                                    CheckCounterDistillate = CheckCounterDistillate + 1
                                End If
                                FoundIt2 = True
                            End If
                        ElseIf CheckSwitch2 = 3 And boolPrintCheck2 = True Then
                            If CheckCounterDistillate > 0 Then
                                If MeterBlockDistillate(CheckCounterDistillate - 1, 1) <> clsMeterInterface.GetMeterGrossAmount(2) Or MeterBlockDistillate(CheckCounterDistillate - 1, 2) <> clsMeterInterface.GetMeterNetAmount(2) Then

                                    MeterBlockDistillate(CheckCounterDistillate, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                    MeterBlockDistillate(CheckCounterDistillate, 2) = clsMeterInterface.GetMeterNetAmount(2)

                                End If
                            Else

                                MeterBlockDistillate(CheckCounterDistillate, 1) = clsMeterInterface.GetMeterGrossAmount(2)
                                MeterBlockDistillate(CheckCounterDistillate, 2) = clsMeterInterface.GetMeterNetAmount(2)

                            End If
                            DoneMeter2 = True
                        End If

                        ' Both flags are cleared on exit so that the delivery-status wait below
                        ' sets each one again only when that meter reports status 0.
                        If DoneMeter1 = True And DoneMeter2 = True Then
                            DoneMeter1 = False
                            DoneMeter2 = False
                            Exit Do
                        End If

                    Loop
                    ' Hides both meter displays once both switches have reached position 3.
                    picGasoline.Visible = False
                    picDistillate.Visible = False
                    lblGasolinePicture.Visible = False
                    lblDistillatePicture.Visible = False
                    Label6.Visible = False
                    Label7.Visible = False
                    txtGasolineSummary.Visible = False
                    txtDistillateSummary.Visible = False
                    Label6.Enabled = False
                    Label7.Enabled = False
                    txtGasolineSummary.Enabled = False
                    txtDistillateSummary.Enabled = False
                    ' Both statuses are polled on each pass, and each done flag stays set once its
                    ' status is 0, so the meters may finish in either order.
                    Do While 1 = 1
                        DeliveryStatus = clsMeterInterface.GetDeliveryStatus(1)
                        If DeliveryStatus = 0 Then
                            DoneMeter1 = True
                        End If
                        DeliveryStatus = clsMeterInterface.GetDeliveryStatus(2)
                        If DeliveryStatus = 0 Then
                            DoneMeter2 = True
                        End If
                        If DoneMeter1 = True And DoneMeter2 = True Then
                            Exit Do
                        End If
                    Loop
                End If
                ' Ends the outer loop once every meter in use is done; meters not in use were
                ' marked done before the loop started.
                If DoneMeter1 = True And DoneMeter2 = True Then
                    GotMeterData = False
                End If
            Loop

            ' Hides the emergency controls before both recorded tables are passed to
            ' LCRprocessMeterBlock. The table for a meter not in use is passed with no rows
            ' written.
            lblEmergency.Visible = False
            lblEmergency.Enabled = False
            btnCommand3.Visible = False
            btnCommand3.Enabled = False


            'this is used to process the meter block again
            LCRprocessMeterBlock(MeterBlockGasoline, MeterBlockDistillate)


            Me.Close()
            Exit Sub

        Catch ex As Exception
            ' Errors that reach here are logged, the meter connection is closed and the form
            ' closes without processing any readings.
            WriteLog("Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            ' Shown before cleanup so that the user knows to enter the reading by hand; the
            ' remaining steps match the other fatal exits.
            MessageBox.Show("An error has occurred during the meter operation and processing cannot continue. You will have to enter the meter reading in the invoice.", "Fatal Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            clsMeterInterface.MeterBlock = Nothing
            clsMeterInterface.MeterValues = Nothing
            WriteLastUsed()
            ' LCP02Close has its own Try so that a failure while closing is logged and Me.Close
            ' still runs.
            Try
                bytReturnStatus = clsMeterInterface.LCP02Close()
            Catch ex2 As Exception
                WriteLog("Error Message:" + ex2.Message + "Error Description :" + ex2.StackTrace + " Line No: " + FindLineNumber(ex2))
            End Try
            Me.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Returns the source line number of an exception as text for the log lines above, or a fixed
    ''' message if it cannot be read.
    ''' </summary>
    Function FindLineNumber(ByVal ex1 As Exception) As String
        Try

            Dim lineNumber As Int32 = 0
            ' Passing True asks StackTrace to capture file and line information, which is
            ' available only when debug symbols are present. Without them GetFileLineNumber
            ' returns 0, so "0" is returned.
            Dim trace As New StackTrace(ex1, True)
            ' The last frame is the outermost method in the exception's trace, the one whose Catch
            ' reports it. For an exception raised inside GetSwitchStatus, the line reported is
            ' therefore the call site in GetDeliveryDataLcr, not the line that threw.
            Dim frame As StackFrame = trace.GetFrame(trace.FrameCount - 1)
            lineNumber = frame.GetFileLineNumber()
            Return Convert.ToString(lineNumber)
        Catch ex As Exception
            ' Any failure in reading the trace, such as a trace with no frames, ends here instead
            ' of throwing out of the logging call.
            Return "Line Number not found."
        End Try
    End Function


End Class
