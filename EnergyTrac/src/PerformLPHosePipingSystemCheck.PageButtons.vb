' Moves the LP hose/piping check form to its second or third tab page, and inserts an inspection
' record. Each page button checks the truck/tank ID, then the test date, then the hose assembly
' number. It stops at the first failure, shows a message and focuses that field. Only when all
' three pass does it retitle the form, call UpdateData and switch tabs. The Finally block resets
' the cursor even after an early Exit Sub.
Imports RenroRia
Partial Public Class PerformLPHosePipingSystemCheck
    Inherits Energy_Trac._Base

    Private Sub btnPage2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage2.ItemClick
        Try
            Cursor = Cursors.WaitCursor

            ' Trim makes a blank or whitespace-only ID count as missing, so the save is refused.
            If txtTruckTankNumber.Text Is Nothing Or txtTruckTankNumber.Text.ToString.Trim = "" Then
                MessageBox.Show("You must enter the truck/tank ID before saving the data.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtTruckTankNumber.Focus()
                Exit Sub
            End If

            If Not IsDate(txtDateTested.Text) Then
                MessageBox.Show("The date is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtDateTested.Focus()
                Exit Sub
            End If

            Dim dteCheck As Date = CType(txtDateTested.Text, Date)
            ' Round-tripping through ToShortDateString drops the time of day before the
            ' comparison. For example, "12/31/1949" is rejected while "1/1/1950" passes.
            If CDate(dteCheck.ToShortDateString) < CDate("1/1/1950") Then
                MessageBox.Show("The date is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtDateTested.Focus()
                Exit Sub
            End If

            If txtHoseAssemblyIdNumber.Text Is Nothing Or txtHoseAssemblyIdNumber.Text.ToString.Trim = "" Then
                MessageBox.Show("You must enter the Hose Assembly number before saving the data.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtHoseAssemblyIdNumber.Focus()
                Exit Sub
            End If

            Me.Text = "Perform LP Hose/Piping System Check - Page 2"
            ' The data is saved before the tab changes. If UpdateData throws, control jumps to
            ' Catch and the user stays on the current page.
            UpdateData()
            Cursor = Cursors.WaitCursor
            tabSystemCheck.SelectedTabPage = tab2
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The log entry joins the message, the stack trace and the line found by
            ' FindLineNumber, so a failure can be traced after the dialog is closed.
            WriteLog("LPHosePiping SystemCheck: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same three checks as the page 2 button, in the same order. A rule changed in one
    ''' handler must be changed in the other to keep both pages consistent.
    ''' </summary>
    Private Sub btnPage3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage3.ItemClick
        Try
            Cursor = Cursors.WaitCursor

            If txtTruckTankNumber.Text Is Nothing Or txtTruckTankNumber.Text.ToString.Trim = "" Then
                MessageBox.Show("You must enter the truck/tank ID before saving the data.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtTruckTankNumber.Focus()
                Exit Sub
            End If

            If Not IsDate(txtDateTested.Text) Then
                MessageBox.Show("The date is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtDateTested.Focus()
                Exit Sub
            End If

            Dim dteCheck As Date = CType(txtDateTested.Text, Date)
            If CDate(dteCheck.ToShortDateString) < CDate("1/1/1950") Then
                MessageBox.Show("The date is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtDateTested.Focus()
                Exit Sub
            End If

            If txtHoseAssemblyIdNumber.Text Is Nothing Or txtHoseAssemblyIdNumber.Text.ToString.Trim = "" Then
                MessageBox.Show("You must enter the Hose Assembly number before saving the data.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtHoseAssemblyIdNumber.Focus()
                Exit Sub
            End If

            Text = "Perform LP Hose/Piping System Check - Page 3"
            UpdateData()
            Cursor = Cursors.WaitCursor
            tabSystemCheck.SelectedTabPage = tab3
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LPHosePiping SystemCheck: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub InsertData()
        Try
            Cursor = Cursors.WaitCursor

            ' A False result is turned into an exception that carries the text of strErrMsg. The
            ' failure then goes through the same message-and-log path as any other error.
            If Not objBeginDayProcedure.InsertHosePipingInspectionRecord(Startup.objConfiguration.BillingDate, strErrMsg) Then
                Throw New Exception("Error inserting inspection record. " & strErrMsg)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LPHosePiping SystemCheck: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' The cursor is reset here whether the insert succeeded, returned False or threw.
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
