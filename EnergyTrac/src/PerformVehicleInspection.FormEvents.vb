' Handles the vehicle inspection form's keyboard shortcuts, its load-time setup and its closing.
' Load binds data through BindData and fills an empty truck ID from configuration. When
' ShowShortCutKey is on, Load also prefixes the button captions with their keys, and KeyDown maps
' those same keys to button clicks, so both depend on that one flag. Closing uses blnSave to
' decide whether the user must confirm. Errors are written to the log with a line number from
' FindLineNumber.
#Region " Imports "
Imports RenroRia
Imports DevExpress.XtraReports.UI
#End Region

Partial Public Class PerformVehicleInspection
    Inherits _Base

#Region " Events "

#Region " Form Events "

    ''' <summary>
    ''' Shortcuts call PerformClick, so the same ItemClick handlers run as for a mouse click. Ctrl+Z
    ''' needs Control as the only modifier, so Ctrl+Shift+Z does nothing.
    ''' </summary>
    Private Sub PerformVehicleInspection_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Application.DoEvents()
        Try
            If objConfiguration.ShowShortCutKey = True Then
                Select Case e.KeyCode
                    Case Keys.F1
                        btnHelp.PerformClick()
                    Case Keys.F2
                        btnSave.PerformClick()
                    Case Keys.Escape
                        btnClose.PerformClick()
                    Case Keys.Z
                        If e.Modifiers = Keys.Control Then
                            btnUndo.PerformClick()
                        End If
                End Select
            End If

            ' Enter becomes a Tab keystroke whether or not shortcuts are enabled, which moves
            ' focus to the next control.
            If e.KeyCode = Keys.Enter Then
                System.Windows.Forms.SendKeys.Send("{TAB}")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub PerformVehicleInspection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            BindData()

            ' Only a blank truck ID is replaced, so a value already set before Load is kept. The
            ' configured ID is used only when it is non-blank.
            If txtTruckID.Text Is Nothing Or Trim(txtTruckID.Text) = "" Then
                If Not objConfiguration.TruckID Is Nothing And Not Trim(objConfiguration.TruckID) = "" Then
                    txtTruckID.Text = objConfiguration.TruckID
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
        ' This runs after the Try, so captions still get their prefixes if BindData throws. The
        ' Contains checks stop a prefix from being added twice.
        If objConfiguration.ShowShortCutKey = True Then
            If btnSave.Caption.Contains("F2 - ") = False Then
                btnSave.Caption = "F2 - " & btnSave.Caption
            End If
            If btnClose.Caption.Contains("Esc - ") = False Then
                btnClose.Caption = "Esc - " & btnClose.Caption
            End If
            If btnUndo.Caption.Contains("Ctrl + Z - ") = False Then
                btnUndo.Caption = "Ctrl + Z - " & btnUndo.Caption
            End If
        End If
    End Sub

#End Region

#Region " Button Events "

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            ' When blnSave is set, the form closes without a prompt. Otherwise it closes only if
            ' the user answers Yes.
            If blnSave = True Then
                Me.Close()
            Else
                If MessageBox.Show("This will cancel the  inspection data update." + vbNewLine + _
                   "Do you want to cancel?", "Warning", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Unlike the other handlers, this one only logs the error and shows no message.
            WriteLog("Vehicle Inspection: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

#End Region

#End Region

End Class
