' Handles the form-level events of the transfer and line-flush ticket form. Load sets up quantity
' entry and grid display and copies the ticket kind from the shared configuration into
' strTransferOrLFPA. KeyDown maps shortcut keys to toolbar buttons and copies a neighbouring grid
' row into the edit fields. Closing may delete meter records, then disposes the form's data
' objects. The closing handler reads strTransferOrLFPA, so it depends on Load having set it.
' Errors are written with WriteLog, and Load and KeyDown also show them in a message box.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraBars
Imports RenroRia
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.SqlServer.Management.Smo
Imports System.Data.SqlClient

Partial Public Class TransferTicketWrite

    Inherits _Base

    ''' <summary>
    ''' Two Try blocks keep a failed delete from skipping the reset and disposal, while the outer
    ''' Catch logs failures in those later steps; the close itself is never cancelled.
    ''' </summary>
    Private Sub TransferTicketWrite_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Try
            ' Meter records are removed only when the configured TransferID differs from this
            ' form's transfer number; "Transfer" uses type code "TRN", and any other kind uses
            ' "LFT".
            If objConfiguration.TransferID <> strTransferNumber Then
                If strTransferOrLFPA = "Transfer" Then

                    ' A False return is turned into an exception. It is logged below, and the
                    ' reset and every Dispose still run.
                    If Not objclsInvoice.DeleteMeterRecord(strTransferNumber, objConfiguration.BillingDate, "TRN", strErrmsg) Then
                        Throw New Exception(strErrmsg)
                    End If

                Else

                    ' Any value other than exactly "Transfer" lands here, including one left unset
                    ' because Load failed before its last line.
                    If Not objclsInvoice.DeleteMeterRecord(strTransferNumber, objConfiguration.BillingDate, "LFT", strErrmsg) Then
                        Throw New Exception(strErrmsg)
                    End If

                End If
            End If
            Catch exDelete As Exception
                WriteLog("Line Flush/Transfer Ticket : Error Message:" + exDelete.Message + "Error Description :" + exDelete.StackTrace + " Line No: " + FindLineNumber(exDelete))
            End Try
            ' Runs even when the delete failed, because the inner Catch handles that error.
            objConfiguration.MeterTypeInvoiceOrTransfer = ""
            ' Each object is checked for Nothing before Dispose; if one Dispose throws, the rest
            ' are skipped and the outer Catch logs it.
            If Not objclsInvoice Is Nothing Then
                objclsInvoice.Dispose()
            End If
            If Not frmMeterInterface Is Nothing Then
                frmMeterInterface.Dispose()
            End If
            If Not objLookUp Is Nothing Then
                objLookUp.Dispose()
            End If
            If Not dsIntDeptTransfer Is Nothing Then
                dsIntDeptTransfer.Dispose()
            End If
            If Not dt Is Nothing Then
                dt.Dispose()
            End If
            If Not dsitems Is Nothing Then
                dsitems.Dispose()
            End If
            If Not dtMeterNo Is Nothing Then
                dtMeterNo.Dispose()
            End If
            If Not objclsMeterinterface Is Nothing Then
                objclsMeterinterface.Dispose()
            End If
        Catch ex As Exception
            WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))

        End Try
    End Sub

    Private Sub TransferTicketWrite_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Application.DoEvents()
        Try
            ' Both the shortcut keys and the arrow-key row loading are active only when
            ' ShowShortCutKey is True.
            If objConfiguration.ShowShortCutKey = True Then
                Select Case e.KeyCode
                    Case System.Windows.Forms.Keys.F1
                        btnHelp.PerformClick()
                    Case System.Windows.Forms.Keys.F2
                        btnSave.PerformClick()
                    Case System.Windows.Forms.Keys.F6
                        btnAdd.PerformClick()
                    Case System.Windows.Forms.Keys.Escape
                        btnClose.PerformClick()
                    Case System.Windows.Forms.Keys.Z
                        ' Modifiers must equal Keys.Control exactly, so Ctrl+Shift+Z does not
                        ' trigger undo.
                        If e.Modifiers = System.Windows.Forms.Keys.Control Then
                            btnUndo.PerformClick()
                        End If
                End Select
                ' An empty grid has no neighbouring row to load.
                If grvItemList.RowCount = 0 Then Exit Sub
                If e.KeyCode = Keys.Up Then
                    ' The fields are filled from the row above the focused one, e.g. focused row 3
                    ' loads row 2; on row 0 nothing is loaded.
                    Dim intRow As Integer = grvItemList.FocusedRowHandle - 1
                    If (grvItemList.FocusedRowHandle = 0) Then
                        Exit Sub
                    Else

                        Me.txtItem.Text = grvItemList.GetRowCellValue(intRow, "ItemID")
                        Me.txtDescription.Text = grvItemList.GetRowCellValue(intRow, "ItemDesc").ToString.Trim
                        Me.txtComment.Text = grvItemList.GetRowCellValue(intRow, "Comment")
                        Me.txtLine.Text = grvItemList.GetRowCellValue(intRow, "Key").ToString.Trim
                        Me.txtQuantity.Text = grvItemList.GetRowCellValue(intRow, "Quantity")
                        ' Metered rows lock the quantity and send focus to the comment, while
                        ' unmetered rows allow the quantity to be typed.
                        boolMetered = grvItemList.GetRowCellValue(intRow, "Metered")
                        If boolMetered = False Then
                            Me.txtQuantity.Enabled = True
                            Me.txtQuantity.Focus()
                        Else
                            Me.txtQuantity.Enabled = False
                            Me.txtComment.Focus()
                        End If
                    End If
                End If
                If e.KeyCode = Keys.Down Then
                    Dim intRow As Integer = grvItemList.FocusedRowHandle + 1
                    ' On the last row nothing is loaded, e.g. with RowCount 5 and focus on row 4;
                    ' with focus on row 2, row 3 is loaded.
                    If (grvItemList.FocusedRowHandle = grvItemList.RowCount - 1) Then
                        Exit Sub
                    Else

                        Me.txtItem.Text = grvItemList.GetRowCellValue(intRow, "ItemID")
                        Me.txtDescription.Text = grvItemList.GetRowCellValue(intRow, "ItemDesc").ToString.Trim
                        Me.txtComment.Text = grvItemList.GetRowCellValue(intRow, "Comment")
                        Me.txtLine.Text = grvItemList.GetRowCellValue(intRow, "Key").ToString.Trim
                        Me.txtQuantity.Text = grvItemList.GetRowCellValue(intRow, "Quantity")
                        Me.txtLine.Text = grvItemList.GetRowCellValue(intRow, "Key").ToString.Trim
                        Me.txtQuantity.Text = grvItemList.GetRowCellValue(intRow, "Quantity")
                        boolMetered = grvItemList.GetRowCellValue(intRow, "Metered")
                        If boolMetered = False Then
                            Me.txtQuantity.Enabled = True
                            Me.txtQuantity.Focus()
                        Else
                            Me.txtQuantity.Enabled = False
                            Me.txtComment.Focus()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub TransferTicketWrite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.btnEdit.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Me.txtQuantity.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
            ' Allows digits with an optional decimal point and at most five decimals, so
            ' "12.34567" is accepted but "1.234567" is not.
            Me.txtQuantity.Properties.Mask.EditMask = "\d*\.?\d{0,5}"
            Me.grvItemList.Columns("Quantity").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            ' NoOfDecimal sets the count of optional digits, e.g. 3 gives "0.###", so 2.5 shows as
            ' "2.5" and 2.12345 as "2.123".
            Me.grvItemList.Columns("Quantity").DisplayFormat.FormatString = "0." + "".PadLeft(objConfiguration.NoOfDecimal, "#")
            ' Kept on the form so the closing handler can choose the meter record type to delete.
            strTransferOrLFPA = objConfiguration.TransferOrLFPA
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Line Flush/Transfer Ticket : Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub


End Class
