' Records a hose and piping inspection on the form: on save it checks the entered fields, writes
' the controls of the selected tab page row by row, optionally captures a signature, prints and
' closes. btnSave_ItemClick is the only path shown into UpdateData and eSignatureCapture, and it
' runs them in that order before PrintReport. The day buttons move the tested date by one day, and
' undo hands the form back to BindData. ColumnText and strErrMsg are fields shared with the calls
' to UpdateHosePipingInspectionData.
Imports System.Windows.Forms
Imports RenroRia
Partial Public Class PerformLPHosePipingSystemCheck
    Inherits Energy_Trac._Base

#Region "Update Code"
    ''' <summary>
    ''' Only the controls on the currently selected tab page are saved. A failed write stops the
    ''' loop, but rows already written stay written. Errors are passed to the caller, which shows
    ''' and logs them and stops before the signature, printing and closing.
    ''' </summary>
    Private Sub UpdateData()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intCount As Integer
            Dim intIsCheckbox As Integer
            Dim rad As DevExpress.XtraEditors.RadioGroup
            Dim txt As DevExpress.XtraEditors.TextEdit

            ' Loop through all controls on the form.
            For intCount = tabSystemCheck.SelectedTabPage.Controls.Count - 1 To 0 Step -1
                Dim mycontrol As New System.Windows.Forms.Control
                mycontrol = tabSystemCheck.SelectedTabPage.Controls(intCount)
                If TypeOf mycontrol Is DevExpress.XtraEditors.RadioGroup Then
                    rad = CType(mycontrol, DevExpress.XtraEditors.RadioGroup)
                    ' Radio groups write the literal text "Nothing" as the column text, and their
                    ' answer goes only in the boolean argument.
                    ColumnText = "Nothing"
                    '' Save Yes/No radio button groups.
                    If objBeginDayProcedure.UpdateHosePipingInspectionData(objConfiguration.BillingDate, _
                             IIf(rad.SelectedIndex = 0, True, False), _
                            ColumnText, _
                            rad.Tag.ToString.Trim(), _
                            strErrMsg) = False Then
                        Throw New Exception("An error has occurred updating the hose/piping inspection data.")
                    End If
                    ' The second key is the tag with its last character replaced by "d", so a tag
                    ' "Item01y" is written as "Item01d" as well as "Item01y".
                    If objBeginDayProcedure.UpdateHosePipingInspectionData(objConfiguration.BillingDate, _
                        IIf(rad.SelectedIndex = 1, True, False), _
                        ColumnText, _
                        (rad.Tag.Substring(0, rad.Tag.ToString.Length - 1)) & "d", _
                        strErrMsg) = False Then
                        Throw New Exception("An error has occurred updating the hose/piping inspection data.")
                    End If
                ElseIf mycontrol.GetType.ToString = "DevExpress.XtraEditors.TextEdit" Then
                    txt = New DevExpress.XtraEditors.TextEdit
                    '' Save Text Fields.
                    txt = CType(mycontrol, DevExpress.XtraEditors.TextEdit)
                    ' 0 goes into the same argument that gets True or False for radio groups, so
                    ' text rows are written with False.
                    intIsCheckbox = 0
                    If txt.Text Is Nothing Or txt.Text = "" Then
                        '' Empty value.
                        ColumnText = ""
                    Else
                        ' Each apostrophe is doubled and the outer spaces are trimmed, so "it's "
                        ' is stored as "it''s".
                        ColumnText = Trim(Replace(txt.Text, "'", "''", 1, -1, CompareMethod.Text))
                    End If
                    ' Prevent date from getting updated with the newly entered value.
                    If txt.Name <> "txtHoseDate" Then
                        If objBeginDayProcedure.UpdateHosePipingInspectionData(objConfiguration.BillingDate, _
                            intIsCheckbox, _
                            ColumnText, _
                            txt.Tag.ToString.Trim, _
                            strErrMsg) = False Then
                            Throw New Exception("An error has occurred updating the hose/piping inspection data.")
                        End If
                    End If

                End If
            Next
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub radOkDefect01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radOkDefect01.SelectedIndexChanged
        Try
            ' Index 1 shows the explanation box and moves focus to it; any other index, including
            ' -1, hides it.
            If radOkDefect01.SelectedIndex = 1 Then
                txtExplain01.Visible = True
                txtExplain01.Focus()
            Else
                txtExplain01.Visible = False
            End If
        Catch ex As Exception
            ' Errors are only logged here; the user sees no message.
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Anything but Yes skips the whole save and leaves the form open.
            If MessageBox.Show("Are you sure this information is correct?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' The three checks run in order and each stops at the first failure with focus on
                ' that field; the Finally block still resets the cursor after Exit Sub.
                If txtTruckTankNumber.Text Is Nothing Or txtTruckTankNumber.Text.ToString.Trim() = "" Then
                    MessageBox.Show("You must enter the truck/tank ID before saving the data.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtTruckTankNumber.Focus()
                    Exit Sub
                End If
                If Not IsDate(txtDateTested.Text) Then
                    MessageBox.Show("The date is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtDateTested.Focus()
                    Exit Sub
                Else
                    ' The text is converted to a Date implicitly; the IsDate test above means this
                    ' conversion gets valid input.
                    Dim d As Date = txtDateTested.Text
                    ' Only the date part is compared, so "12/31/1949" is rejected and "1/1/1950"
                    ' is accepted.
                    If CDate(d.ToShortDateString) < CDate("1/1/1950") Then
                        MessageBox.Show("The date is not valid, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        txtDateTested.Focus()
                        Exit Sub
                    End If
                End If
                If txtHoseAssemblyIdNumber.Text Is Nothing Or txtHoseAssemblyIdNumber.Text.ToString.Trim() = "" Then
                    MessageBox.Show("You must enter the Hose Assembly number before saving the data.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtHoseAssemblyIdNumber.Focus()
                    Exit Sub
                End If

                ' If UpdateData throws, the Catch below shows and logs the error, and no
                ' signature, printing or closing takes place.
                UpdateData()
                If objConfiguration.DevExpressReports = "Y" Then
                    ' The signer title set here goes to eSignatureCapture through the
                    ' StrSignerType field.
                    If objConfiguration.ESignatureLPHosePipingCheck.Trim() = "Y" Then
                        StrSignerType = "Person Performing Inspection"
                        eSignatureCapture()
                    Else
                        ' Without e-signature, any sign.jpeg left in the startup folder is deleted
                        ' before printing.
                        If System.IO.File.Exists(Application.StartupPath + "\sign.jpeg") Then
                            System.IO.File.Delete(Application.StartupPath + "\sign.jpeg")
                        End If
                    End If
                End If
                ' The report is printed and the form is closed only when the DevExpressReports
                ' setting is not "Y" or after the signature step has finished.
                PrintReport()
                Me.Close()
            End If
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LPHosePiping SystemCheck: Error Message:" + Ex.Message + "Error Description :" + Ex.StackTrace + " Line No: " + FindLineNumber(Ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub eSignatureCapture()
        ' The dialog is created outside the Try, so the Finally block can always dispose it, even
        ' when ShowDialog throws.
        Dim frmSignature As New eSignature
        Try
            frmSignature.Title = StrSignerType
            ' Shown modally, so the code only continues once the signature window is closed.
            frmSignature.ShowDialog()
            Dim strSignature As String = frmSignature.InkSecureSignature1.Value
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            If Not frmSignature Is Nothing Then frmSignature.Dispose()
        End Try
    End Sub
    Private Sub ClearSign()
        Try
            ' Deletes five signature images in the startup folder. One of them is named from the
            ' "Person Performing Inspection" title that btnSave sets plus "sign.jpeg".
            If System.IO.File.Exists(Application.StartupPath + "\Customersign.jpeg") Then
                System.IO.File.Delete(Application.StartupPath + "\Customersign.jpeg")
            End If
            If System.IO.File.Exists(Application.StartupPath + "\Driversign.jpeg") Then
                System.IO.File.Delete(Application.StartupPath + "\Driversign.jpeg")
            End If
            If System.IO.File.Exists(Application.StartupPath + "\Mechanicsign.jpeg") Then
                System.IO.File.Delete(Application.StartupPath + "\Mechanicsign.jpeg")
            End If
            If System.IO.File.Exists(Application.StartupPath + "\Person Performing Inspectionsign.jpeg") Then
                System.IO.File.Delete(Application.StartupPath + "\Person Performing Inspectionsign.jpeg")
            End If
            If System.IO.File.Exists(Application.StartupPath + "\Completedsign.jpeg") Then
                System.IO.File.Delete(Application.StartupPath + "\Completedsign.jpeg")
            End If
        Catch ex As Exception
            ' A failed delete is logged, and the files after it in this list are left in place.
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub
    Private Sub btnDayPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDayPrevious.Click
        Try
            Dim d As Date
            Dim d1 As Date

            ' Text that cannot be turned into a date throws here and reaches the outer Catch,
            ' which shows the message.
            d = txtDateTested.Text.ToString.Trim()
            Try
                ' AddDays throws only when the result would fall outside the Date range; in that
                ' case the error is logged and the text box keeps its value.
                d1 = d.AddDays(-1)
            Catch ex As Exception
                WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
                Exit Sub
            End Try

            ' The new date is written back as the Date's default string form.
            txtDateTested.Text = d1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnDayNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDayNext.Click
        Try
            Dim d As Date
            Dim d1 As Date

            ' Mirrors btnDayPrevious, moving one day forward instead.
            d = txtDateTested.Text.ToString.Trim()
            Try
                ' Only the largest Date value overflows here; that case is logged and the text is
                ' left unchanged.
                d1 = d.AddDays(1)
            Catch ex As Exception
                WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
                Exit Sub
            End Try

            txtDateTested.Text = d1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

#End Region

    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Errors from BindData are shown and logged, and the cursor is reset in Finally either
            ' way.
            BindData()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LPHosePiping SystemCheck: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
