' Shows or hides the gasoline and distillate summary boxes according to which meters are in use,
' stops each active meter and closes the meter interface, and writes a meter's amount into its
' summary box. All three methods read the shared boolUseMeter1 and boolUseMeter2 flags and go
' through clsMeterInterface. Cancelling issues a stop to every active meter before the single
' close, and only the close's status is left in bytReturnStatus.
Imports System.Windows.Forms
Imports RenroRia
Partial Public Class InvoiceMeter
    Inherits _Base

    Private Sub SetScreenDisplayLcr()
        Try
            ' Each meter combination sets Label6 and Label7 hidden and disabled, and shows only
            ' the box of each active meter. When neither flag is set, no branch runs and the
            ' controls keep their current state.
            If boolUseMeter1 = True And boolUseMeter2 = False Then

                WriteLog(Date.Now & ":Meter1 is ready to Communicate.")

                Label6.Visible = False
                Label7.Visible = False

                txtGasolineSummary.Visible = True
                txtDistillateSummary.Visible = False

                Label6.Enabled = False
                Label7.Enabled = False

                txtGasolineSummary.Enabled = True
                txtDistillateSummary.Enabled = False

                ' A trimmed ShowLCProgress of "N" then hides and disables both boxes, overriding
                ' the settings just made.
                If Trim(objConfiguration.ShowLCProgress) = "N" Then
                    Label6.Visible = False
                    Label7.Visible = False

                    txtGasolineSummary.Visible = False
                    txtDistillateSummary.Visible = False

                    Label6.Enabled = False
                    Label7.Enabled = False

                    txtGasolineSummary.Enabled = False
                    txtDistillateSummary.Enabled = False
                End If
            End If

            ' With only meter 2, the distillate box is the one left visible and enabled.
            If boolUseMeter1 = False And boolUseMeter2 = True Then

                Label6.Visible = False
                Label7.Visible = False

                txtGasolineSummary.Visible = False
                txtDistillateSummary.Visible = True

                Label6.Enabled = False
                Label7.Enabled = False

                txtGasolineSummary.Enabled = False
                txtDistillateSummary.Enabled = True
                If Trim(objConfiguration.ShowLCProgress) = "N" Then
                    Label6.Visible = False
                    Label7.Visible = False

                    txtGasolineSummary.Visible = False
                    txtDistillateSummary.Visible = False

                    Label6.Enabled = False
                    Label7.Enabled = False

                    txtGasolineSummary.Enabled = False
                    txtDistillateSummary.Enabled = False
                End If
            End If


            ' With both meters, both summary boxes are shown unless the progress setting turns
            ' them off.
            If boolUseMeter1 = True And boolUseMeter2 = True Then

                Label6.Visible = False
                Label7.Visible = False

                txtGasolineSummary.Visible = True
                txtDistillateSummary.Visible = True

                Label6.Enabled = False
                Label7.Enabled = False

                txtGasolineSummary.Enabled = True
                txtDistillateSummary.Enabled = True
                If Trim(objConfiguration.ShowLCProgress) = "N" Then
                    Label6.Visible = False
                    Label7.Visible = False

                    txtGasolineSummary.Visible = False
                    txtDistillateSummary.Visible = False

                    Label6.Enabled = False
                    Label7.Enabled = False

                    txtGasolineSummary.Enabled = False
                    txtDistillateSummary.Enabled = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CancelDeliveryLCR()
        Dim intmeterNo As Byte
        Try

            ' Each meter has its own Try, so a failed stop on meter 1 is logged and still lets
            ' meter 2 be stopped and the interface closed.
            If boolUseMeter1 = True Then

                Try

                    intmeterNo = 1
                    WriteLog(Date.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)

                    ' Sends the stop command in wait mode; bytReturnStatus is overwritten by each
                    ' later call.
                    bytReturnStatus = clsMeterInterface.LCP02IssueCommand(intmeterNo, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)

                Catch ex As Exception
                    WriteLog(ex.Message)
                    ' On an exception the message is logged and CloseFile is called before moving
                    ' on.
                    CloseFile()
                End Try
            End If
            If boolUseMeter2 = True Then

                Try
                    intmeterNo = 2
                    WriteLog(Date.Now & ":Sending LCP02IssueCommand to meter. " & 1 & "," & 1)

                    bytReturnStatus = clsMeterInterface.LCP02IssueCommand(intmeterNo, clsMeterInterface.LCRC_STOP, clsMeterInterface.LCRM_WAIT)

                Catch ex As Exception
                    WriteLog(ex.Message)
                    CloseFile()
                End Try
            End If
            ' The interface is closed after the stops whether or not they succeeded, since their
            ' exceptions are caught above.
            Try
                WriteLog(Date.Now & ":Closing the meter operation.")
                bytReturnStatus = clsMeterInterface.LCP02Close()
            Catch ex As Exception

                WriteLog(ex.Message)
                CloseFile()
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Meter 2 writes into txtDistillateSummary, any other meter into txtGasolineSummary. CByte throws for numbers
    ''' outside 0-255, and the catch then leaves the text unchanged.
    ''' </summary>
    Private Sub MeterScreenTextBoxDisplay(ByVal intmeterNo As Integer)
        Dim txtTarget As Control = txtGasolineSummary
        If intmeterNo = 2 Then txtTarget = txtDistillateSummary
        Try
            ' Amounts are divided by 10, so a net value of "1234" shows as " 123.4"; Str puts a
            ' leading space before non-negative numbers. A net of zero, or one Val cannot read and
            ' turns into 0, falls back to the gross amount.
            If Val(clsMeterInterface.GetMeterNetAmount(CByte(intmeterNo))) / 10 <> 0 Then
                txtTarget.Text = Str(Val(clsMeterInterface.GetMeterNetAmount(CByte(intmeterNo))) / 10)
            Else
                txtTarget.Text = Str(Val(clsMeterInterface.GetMeterGrossAmount(CByte(intmeterNo))) / 10)
            End If

            ' Refresh repaints the box at once instead of waiting for the next paint message.
            txtTarget.Refresh()


        Catch ex As Exception
            WriteLog(ex.Message)
        End Try
    End Sub

End Class
