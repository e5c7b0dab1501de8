' Event handlers for the LP hose/piping system check form. On load, objBeginDayProcedure reports
' how many inspection records exist for the configured billing date; if there are none, InsertData
' creates one, and BindData then fills the form. Shortcut keys forward to the toolbar buttons. The
' Page 1 button validates the page's fields, calls UpdateData and shows the first tab. Closing the
' form disposes the shared procedure object and dataset, and errors are written to the log through
' WriteLog with FindLineNumber.
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class PerformLPHosePipingSystemCheck
    Inherits Energy_Trac._Base

    ''' <summary>
    ''' Runs after any close path, including the confirmed Close button. Failures here are only
    ''' logged and no message is shown, so the form still closes.
    ''' </summary>
    Private Sub PerformLPHosePipingSystemCheck_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Not objBeginDayProcedure Is Nothing Then
                objBeginDayProcedure.Dispose()
            End If

            If Not dsHosePipingInspection Is Nothing Then
                dsHosePipingInspection.Dispose()
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub PerformLPHosePipingSystemCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Application.DoEvents()

            ' Shortcuts work only when the configuration enables them: F1 to F5 map to help, save
            ' and pages 1 to 3, and Escape maps to close. Each key acts through PerformClick, so
            ' it goes through the same button handler and its validation.
            If objConfiguration.ShowShortCutKey Then
                Select Case e.KeyCode

                    Case Keys.F1
                        btnhelp.PerformClick()
                    Case Keys.F2
                        btnSave.PerformClick()
                    Case Keys.F3
                        btnPage1.PerformClick()
                    Case Keys.F4
                        btnPage2.PerformClick()
                    Case Keys.F5
                        btnPage3.PerformClick()
                    Case Keys.Escape
                        btnClose.PerformClick()
                    Case Keys.Z
                        ' The modifier must be Control alone, so Ctrl+Shift+Z does not trigger
                        ' undo.
                        If e.Modifiers = Keys.Control Then
                            btnUndo.PerformClick()
                        End If
                End Select
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub PerformLPHosePipingSystemCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objDs As New DataSet
        Try

            ' These limits cap how many characters the user can type into the two ID fields.
            txtTruckTankNumber.Properties.MaxLength = 10

            txtHoseAssemblyIdNumber.Properties.MaxLength = 15

            Me.Text = "Perform LP Hose/Piping System Check - Page 1"

            ' The call reports success through its return value, puts the count in intRecordCount
            ' and puts any message in strErrMsg. A False result is rethrown so the catch shows it,
            ' and neither the insert nor the bind runs.
            If objBeginDayProcedure.CheckHosePipingInspectionRecord(
                  objConfiguration.BillingDate, intRecordCount,
                  strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

            ' A count of zero means the billing date has no inspection row yet. It is created
            ' before binding so the form has a record to show and edit.
            If intRecordCount = 0 Then
                InsertData()
            End If

            BindData()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If Not objDs Is Nothing Then
                objDs.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            ' The form closes only on Yes, and the FormClosing handler then disposes the shared
            ' objects. On No, the form stays open and its edits are kept.
            If MessageBox.Show("This will cancel the hose/piping inspection data update." & vbNewLine & _
                               "Do you want to cancel?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Catch ex As Exception
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnPage1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage1.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor

            Me.Text = "Perform LP Hose/Piping System Check - Page 1"

            ' The checks run in a fixed order: truck/tank ID, then date, then hose assembly ID.
            ' The first failure focuses that field and exits before UpdateData, so nothing is
            ' saved.
            If (txtTruckTankNumber.Text Is Nothing) Or txtTruckTankNumber.Text.ToString.Trim = "" Then
                MessageBox.Show("You must enter the truck/tank ID before saving the data.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.txtTruckTankNumber.Focus()
                Exit Sub
            End If

            If Not IsDate(txtDateTested.Text) Then
                MessageBox.Show("The date is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtDateTested.Focus()
                Exit Sub
            Else
                Dim dteDate As Date = txtDateTested.Text
                ' Comparing the short date string ignores the time part. A date of 12/31/1949 is
                ' rejected, while 1/1/1950 passes.
                If CDate(dteDate.ToShortDateString) < CDate("1/1/1950") Then
                    MessageBox.Show("The date is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtDateTested.Focus()
                    Exit Sub
                End If
            End If

            If (txtHoseAssemblyIdNumber.Text Is Nothing) Or txtHoseAssemblyIdNumber.Text.ToString.Trim = "" Then
                MessageBox.Show("You must enter the Hose Assembly number before saving the data.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.txtHoseAssemblyIdNumber.Focus()
                Exit Sub
            End If

            ' Saving happens before the tab switch, so an exception from UpdateData leaves the
            ' current tab selected.
            UpdateData()

            Me.Cursor = Cursors.WaitCursor
            Me.tabSystemCheck.SelectedTabPage = tab1

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            ' The cursor is restored here, including after the early Exit Sub paths.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
