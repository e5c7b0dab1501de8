' Event handlers and helpers for a meter invoicing form. The three CheckLast*Number helpers read a
' configured document ID that has a 4-character prefix and a 5-digit counter, and return the next
' ID in sequence, wrapping to 00000 after 99999. Load resets the shared meter-session fields, then
' calls LoadItems and ActivateForm. Shortcut keys and the Enter key in the two text boxes drive
' the session. Enter dispatches on ActionFlag. MSComm1_OnComm stores serial-port input in
' strSmartlinkInput or in a strReturnValue field, depending on intRegisterType, for other code to
' read.
Option Explicit On

Imports System.IO
Imports RenroRia
Imports System.Drawing.Printing
Imports RenroRia.clsMeterInterface
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class InvoiceMeter
    Inherits _Base

   ''' <summary>
   ''' Returns the next delivery document ID without changing objConfiguration. Characters 1–4 of
   ''' DeliveryDocID are kept as the prefix, and characters 5–9 are read as a counter, incremented,
   ''' and left-padded with zeros to five digits. For example, "ABCD00041" gives 41 + 1 = 42, which
   ''' has length 2, so Case 2 adds "000" and the result is "ABCD00042".
   ''' </summary>
   Private Function CheckLastDeliveryDocNumber() As String

        Try
            ' The counter cannot grow past five digits, so "99999" wraps to prefix & "00000"
            ' rather than producing a six-digit number that no Case below handles.
            If Mid(objConfiguration.DeliveryDocID, 5, 5) = "99999" Then
                CheckLastDeliveryDocNumber = Mid(objConfiguration.DeliveryDocID, 1, 4) & "00000"
                Exit Function
            End If

            ' Trim turns the incremented Long into text, and its length (1 to 5) picks how many
            ' zeros to pad. Because 99999 is handled above and Mid takes at most five characters,
            ' every reachable length has a Case.
            Select Case Len(Trim((Convert.ToInt64(Mid(objConfiguration.DeliveryDocID, 5, 5)) + 1)))
                Case 1
                    CheckLastDeliveryDocNumber = Mid(objConfiguration.DeliveryDocID, 1, 4) & "0000" & Trim((Convert.ToInt64(Mid(objConfiguration.DeliveryDocID, 5, 5)) + 1))

                Case 2
                    CheckLastDeliveryDocNumber = Mid(objConfiguration.DeliveryDocID, 1, 4) & "000" & Trim((Convert.ToInt64(Mid(objConfiguration.DeliveryDocID, 5, 5)) + 1))

                Case 3
                    CheckLastDeliveryDocNumber = Mid(objConfiguration.DeliveryDocID, 1, 4) & "00" & Trim((Convert.ToInt64(Mid(objConfiguration.DeliveryDocID, 5, 5)) + 1))

                Case 4
                    CheckLastDeliveryDocNumber = Mid(objConfiguration.DeliveryDocID, 1, 4) & "0" & Trim((Convert.ToInt64(Mid(objConfiguration.DeliveryDocID, 5, 5)) + 1))

                Case 5
                    CheckLastDeliveryDocNumber = Mid(objConfiguration.DeliveryDocID, 1, 4) & Trim((Convert.ToInt64(Mid(objConfiguration.DeliveryDocID, 5, 5)) + 1))

            End Select

        Catch ex As Exception
            ' A counter that is empty or not numeric makes Convert.ToInt64 throw and lands here,
            ' so the user sees the message and the error is logged.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            ' Callers get Nothing instead of an ID on any failure and must check for it before
            ' using the result.
            CheckLastDeliveryDocNumber = Nothing
            Exit Function
        End Try

    End Function

    ''' <summary>
    ''' objLookUp is released when the form closes. The Nothing check allows for a lookup that was
    ''' never created.
    ''' </summary>
    Private Sub InvoiceMeter_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not objLookUp Is Nothing Then objLookUp.Dispose()

    End Sub

    ''' <summary>
    ''' Shortcuts are handled only when ShowShortCutKey is set, the same switch Load uses to add key
    ''' names to the captions. Each key calls PerformClick, so the key and a mouse click run the
    ''' same button handler. Errors here are only logged, with no message box.
    ''' </summary>
    Private Sub InvoiceMeter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try
            If objConfiguration.ShowShortCutKey Then
                If e.KeyCode = Keys.F2 Then btnSave.PerformClick()
                If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
                ' Only Z is tested with Control, so Ctrl+Z undoes. F2 and Escape are tested
                ' without checking modifiers.
                If e.Control Then
                    If e.KeyCode = Keys.Z Then btnUndo.PerformClick()
                End If
            End If

        Catch ex As Exception
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Prepares the form for a new meter session: it labels shortcut keys on the buttons, resets
    ''' the shared session fields, loads items, sets picture captions and activates the form. Any
    ''' error shows a warning, is logged, and skips the steps after the failing one.
    ''' </summary>
    Private Sub InvoiceMeter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            If objConfiguration.ShowShortCutKey Then
                btnSave.Caption = "F2 - " & btnSave.Caption
                btnUndo.Caption = "Ctrl+Z - " & btnUndo.Caption
                btnClose.Caption = "Esc - " & btnClose.Caption
            End If

            ' These fields are shared with the meter-handling code, so they are reset here to stop
            ' values from an earlier session leaking into this one. boolInterrupt starts True and
            ' boolEscPressed False.
            sngBparta1 = 0
            sngBparta2 = 0
            sngBpartb1 = 0
            sngBpartb2 = 0
            strA1 = "A"
            strB1 = "B"
            strF1 = "F"
            strM1 = "M"
            strO1 = "O"
            strX1 = "X"
            strAF = ""
            strBF = ""
            sngMetersRunning = 0
            strImDone = ""
            intNumMeters = 0
            strWork = ""
            strWork1 = ""
            sngWORK1 = 0
            strWork2 = ""
            strWork3 = ""
            sngWORK3 = 0
            strRtrnA = ""
            strRtrnB = ""
            sngX = 0
            sngSecounter = 0
            boolItsThere = False
            boolMeterConnected = False
            boolInterrupt = True
            boolEscPressed = False

            ' An existing dsInterface is kept, and a new DataSet is created only when none exists
            ' yet.
            If dsInterface Is Nothing Then dsInterface = New DataSet

            LoadItems()

            ' intNumMeters was set to 0 above, so the single-meter caption appears only if
            ' LoadItems has set it to 1. Any other value gives the gasoline caption.
            If intNumMeters = 1 Then
                lblGasolinePicture.Text = "SINGLE METER FUEL OR LP GAS"
            Else
                lblGasolinePicture.Text = "GASOLINE"
            End If

            lblDistillatePicture.Text = "DISTILLATE"

            ActivateForm()

            ' For MeterType 1, both pictures load SLS.bmp from the application folder. If the file
            ' is missing, the Bitmap constructor throws, the Catch shows a warning, and Me.Refresh
            ' is skipped.
            If objConfiguration.MeterType = 1 Then
                picGasoline.Image = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "SLS.bmp"))
                picDistillate.Image = New Bitmap(System.IO.Path.Combine(Application.StartupPath, "SLS.bmp"))
            End If

            Me.Refresh()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Does not close the form itself. It only sets boolInterrupt, and because that flag was just
    ''' set to True, the If always passes and boolEscPressed is set on every click.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick

        Try
            boolInterrupt = True
            If boolInterrupt Then
                boolEscPressed = True
            End If

        Catch ex As Exception
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Enter runs the step chosen by ActionFlag. 1 runs btnCommand2_Click, 2 runs txtGasoline_Click
    ''' and 3 runs txtDistillate_Click. 4 waits with FakeSleep(3), calls WriteLastUsed and closes
    ''' the form. Any other value, including 0, runs btnCommand3Click.
    ''' </summary>
    Private Sub txtGasoline_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGasoline.KeyDown

        Try
            Select Case e.KeyCode
                Case Keys.Enter
                    Select Case ActionFlag
                        Case 1
                            btnCommand2_Click()
                        Case 2
                            txtGasoline_Click()
                        Case 3
                            txtDistillate_Click()
                        Case 4
                            FakeSleep(3)
                            WriteLastUsed()
                            Me.Close()
                        Case Else
                            btnCommand3Click()
                    End Select

                ' KeyCode ignores modifiers, so S with or without Shift or Ctrl calls
                ' btnCommand1_Click.
                Case Keys.S
                    btnCommand1_Click()
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same dispatch table as txtGasoline_KeyDown, so Enter or S in either box drives the
    ''' same step. A change to one table must be copied to the other.
    ''' </summary>
    Private Sub txtDistillate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDistillate.KeyDown

        Try
            Select Case e.KeyCode
                Case Keys.Enter
                    Select Case ActionFlag
                        Case 1
                            btnCommand2_Click()
                        Case 2
                            txtGasoline_Click()
                        Case 3
                            txtDistillate_Click()
                        Case 4
                            FakeSleep(3)
                            WriteLastUsed()
                            Me.Close()
                        Case Else
                            btnCommand3Click()
                    End Select

                Case Keys.S
                    btnCommand1_Click()
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Each box is cleared only if it holds non-blank text and its editor is currently active, so
    ''' Ctrl+Z affects just the box being edited.
    ''' </summary>
    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick

        Try
            ' The trimmed length is converted to Boolean, so any non-zero length counts as true.
            If txtGasoline.Text.Trim.Length AndAlso txtGasoline.IsEditorActive Then
                txtGasoline.Text = ""
            End If
            If txtDistillate.Text.Trim.Length AndAlso txtDistillate.IsEditorActive Then
                txtDistillate.Text = ""
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Routes each serial-port event by intRegisterType. Type 1 writes to strSmartlinkInput, type 4
    ''' to cls8000.strReturnValue, and every other type to clsMeterInterface.strReturnValue.
    ''' </summary>
    Private Sub MSComm1_OnComm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSComm1.OnComm

        'The MSComm1 object handles Data Events
        'When a byte stream arrives through the serial port

        Try
            ' CommEvent is compared against two enums: CommEventConstants for error events and
            ' OnCommConstants for ordinary events.
            Select Case MSComm1.CommEvent
                ' A break event matches here and does nothing, so no stored value changes.
                Case MSCommLib.CommEventConstants.comEventBreak
                ' For error events, a type 1 register gets the marker "Z*" in place of data. Other
                ' types take whatever MSComm1.Input returns, with no Nothing check, unlike the
                ' receive case.
                Case MSCommLib.CommEventConstants.comEventFrame       ' Framing Error?
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                Case MSCommLib.CommEventConstants.comEventOverrun        ' Data has been lost. 
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                Case MSCommLib.CommEventConstants.comEventRxOver        ' Receive buffer overflow.
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                Case MSCommLib.CommEventConstants.comEventRxParity        ' Parity error.
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                Case MSCommLib.CommEventConstants.comEventTxFull        ' Transmit buffer full.
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                Case MSCommLib.CommEventConstants.comEventDCB        ' Unexpected error retrieving the Device Control Block.
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                ' Changes on the Carrier Detect, Clear To Send and Data Set Ready lines, and a
                ' ring, take the same path as the error events above.
                Case MSCommLib.OnCommConstants.comEvCD 'Change in the Carrier Detect line.
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                Case MSCommLib.OnCommConstants.comEvCTS 'Change in the Clear To Send line.
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                Case MSCommLib.OnCommConstants.comEvDSR        ' Change in the Data Set Ready line.
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                Case MSCommLib.OnCommConstants.comEvRing        ' Ring detected.
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                ' The only event that stores real data for a type 1 register.
                Case MSCommLib.OnCommConstants.comEvReceive    ' Received RThreshold number of characters.
                    If intRegisterType = 1 Then
                        ' A read longer than 10 characters triggers a second read that is
                        ' appended, so a reply arriving in two pieces is joined before cleaning.
                        strSmartlinkInput = CStr(MSComm1.Input)
                        If Len(strSmartlinkInput) > 10 Then
                            strSmartlinkInput = strSmartlinkInput + MSComm1.Input
                        End If
                        ' Line feeds, carriage returns and '|' are removed, so the stored text
                        ' holds only the characters between them.
                        strSmartlinkInput = Replace(strSmartlinkInput, ChrW(10), "")
                        strSmartlinkInput = Replace(strSmartlinkInput, ChrW(13), "")
                        strSmartlinkInput = Replace(strSmartlinkInput, ChrW(124), "")
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                            ' Nothing becomes "", so code reading strReturnValue can use string
                            ' operations without a null check.
                            If cls8000.strReturnValue Is Nothing Then cls8000.strReturnValue = ""
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                            If RenroRia.clsMeterInterface.strReturnValue Is Nothing Then RenroRia.clsMeterInterface.strReturnValue = ""
                        End If
                    End If

                ' The send and end-of-file events follow the same pattern as the error events.
                Case MSCommLib.OnCommConstants.comEvSend       ' There are fewer than SThreshold number of characters in the transmit buffer.
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

                Case MSCommLib.OnCommConstants.comEvEOF        ' End of file character received.
                    If intRegisterType = 1 Then
                        strSmartlinkInput = "Z*"
                    Else
                        If intRegisterType = 4 Then
                            cls8000.strReturnValue = CStr(MSComm1.Input)
                        Else
                            RenroRia.clsMeterInterface.strReturnValue = CStr(MSComm1.Input)
                        End If
                    End If

            End Select

            ' For type 1, every event that reaches this line is logged with a timestamp, including
            ' ones that left strSmartlinkInput unchanged.
            If intRegisterType = 1 Then WriteLog(Now & ": " & strSmartlinkInput)
        Catch ex As Exception
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

#Region " Local Variables and Functions "

    ''' <summary>
    ''' Same scheme as CheckLastDeliveryDocNumber, applied to InvoiceID. For example, "INV100999"
    ''' gives 999 + 1 = 1000, which has length 4, so Case 4 adds "0" and the result is "INV101000".
    ''' </summary>
    Private Function CheckLastInvoiceNumber() As String

        Try
            If Mid(objConfiguration.InvoiceID, 5, 5) = "99999" Then
                CheckLastInvoiceNumber = Mid(objConfiguration.InvoiceID, 1, 4) & "00000"
                Exit Function
            End If

            Select Case Len(Trim((Convert.ToInt64(Mid(objConfiguration.InvoiceID, 5, 5)) + 1)))
                Case 1
                    CheckLastInvoiceNumber = Mid(objConfiguration.InvoiceID, 1, 4) & "0000" & Trim((Convert.ToInt64(Mid(objConfiguration.InvoiceID, 5, 5)) + 1))

                Case 2
                    CheckLastInvoiceNumber = Mid(objConfiguration.InvoiceID, 1, 4) & "000" & Trim((Convert.ToInt64(Mid(objConfiguration.InvoiceID, 5, 5)) + 1))

                Case 3
                    CheckLastInvoiceNumber = Mid(objConfiguration.InvoiceID, 1, 4) & "00" & Trim((Convert.ToInt64(Mid(objConfiguration.InvoiceID, 5, 5)) + 1))

                Case 4
                    CheckLastInvoiceNumber = Mid(objConfiguration.InvoiceID, 1, 4) & "0" & Trim((Convert.ToInt64(Mid(objConfiguration.InvoiceID, 5, 5)) + 1))

                Case 5
                    CheckLastInvoiceNumber = Mid(objConfiguration.InvoiceID, 1, 4) & Trim((Convert.ToInt64(Mid(objConfiguration.InvoiceID, 5, 5)) + 1))

            End Select

        Catch ex As Exception
            ' Unlike the delivery version, the Catch does not set a result. The function still
            ' returns Nothing, the default for an unassigned String result.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Function

    ''' <summary>
    ''' Same scheme applied to TransferID, except the counter is converted with CInt, which follows
    ''' VB conversion rules. For example, "TRNF99999" wraps to "TRNF00000" through the check below.
    ''' </summary>
    Private Function CheckLastTransferNumber() As String

        Try
            If Mid(objConfiguration.TransferID, 5, 5) = "99999" Then
                CheckLastTransferNumber = Mid(objConfiguration.TransferID, 1, 4) & "00000"
                Exit Function
            End If

            ' The Integer sum is turned into text by Trim. Its length picks the padding exactly as
            ' in the other two helpers.
            Select Case Len(Trim(CInt(Mid(objConfiguration.TransferID, 5, 5)) + 1))
                Case 1
                    CheckLastTransferNumber = Mid(objConfiguration.TransferID, 1, 4) & "0000" & Trim(CInt(Mid(objConfiguration.TransferID, 5, 5)) + 1)

                Case 2
                    CheckLastTransferNumber = Mid(objConfiguration.TransferID, 1, 4) & "000" & Trim(CInt(Mid(objConfiguration.TransferID, 5, 5)) + 1)

                Case 3
                    CheckLastTransferNumber = Mid(objConfiguration.TransferID, 1, 4) & "00" & Trim(CInt(Mid(objConfiguration.TransferID, 5, 5)) + 1)

                Case 4
                    CheckLastTransferNumber = Mid(objConfiguration.TransferID, 1, 4) & "0" & Trim(CInt(Mid(objConfiguration.TransferID, 5, 5)) + 1)

                Case 5
                    CheckLastTransferNumber = Mid(objConfiguration.TransferID, 1, 4) & Trim(CInt(Mid(objConfiguration.TransferID, 5, 5)) + 1)

            End Select

        Catch ex As Exception
            ' As in CheckLastInvoiceNumber, a failure shows and logs the error and leaves the
            ' result at Nothing.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Function
#End Region

End Class
