' Switches the ribbon between the Terms page and pages 1 to 3 of the change-ticket tab control,
' and closes the control. Each page handler follows the same sequence. It sets the caption, then
' checks whether Startup.objConfiguration.SaveConfigSettings is "Y"; if so it shows Save and Undo,
' unlocks that page's editors and calls UpdateData. Then it selects the tab page and calls that
' page's bind routine. UpdateData therefore runs before the new page is bound. Any exception is
' shown in a message box and written through WriteLog together with FindLineNumber.
Imports Energy_Trac
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTab
Namespace Global.Energy_Trac
Partial Public Class ChangeTicketControl
    Inherits _Base

#Region "TOOL STRIP BUTTONS CLICK"

    ''' <summary>
    ''' Unlike the page handlers, this one has an Else branch that hides Save and Undo when saving
    ''' is not enabled. The Terms page is therefore the only place in this file that turns those
    ''' buttons off again.
    ''' </summary>
    Private Sub btnTerms_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTerms.ItemClick
        '   PURPOSE     :   Executes When Click The Terms Icon in the RibbonPageGroup 
        Try
            Me.Text = "Change TicketControl - Terms"
            ' Trim("Y") evaluates to "Y", so the test is a plain comparison of the setting against
            ' that one-character string.
            If Startup.objConfiguration.SaveConfigSettings = Trim("Y") Then
                btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                ' Only the memo editor is unlocked here. Its read-only state is left as it was
                ' when saving is disabled.
                MemoEdit1.Properties.ReadOnly = False
                ' Called only in editable mode, after the controls are unlocked and before the tab
                ' switch and bindata_Terms.
                UpdateData()
            Else
                ' The Else branch does not touch MemoEdit1.Properties.ReadOnly. If an earlier
                ' click unlocked the memo, it stays editable while Save and Undo are hidden.
                btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If
            ' The tab page is selected before binding, so the page is already the visible one when
            ' bindata_Terms fills it.
            tabChangeTicket.SelectedTabPage = pge4
            bindata_Terms()

        Catch ex As Exception
            ' The error is shown first and then logged. A failure in WriteLog or FindLineNumber
            ' inside this Catch would not be caught here.
            Call MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            ' When the control is shown modally, setting DialogResult to Cancel closes it and
            ' returns Cancel to the caller.
            Me.DialogResult = DialogResult.Cancel
        Catch ex As Exception
            ' This handler only logs and shows no message box, unlike the page handlers.
            Me.WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    '======================START OF PAGE-1=========================================================================================================
    Private Sub btnPage1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage1.ItemClick
        Try
            Me.Text = "Change TicketControl - Page 1"
            ' There is no Else here. If saving is not enabled, Save, Undo and the page's editors
            ' keep whatever visibility and read-only state they already had, for example from an
            ' earlier Terms click.
            If Startup.objConfiguration.SaveConfigSettings = Trim("Y") Then
                btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                ' Buttons(0) is the editor's first button. The CType throws InvalidCastException
                ' if the editor's Properties is not a RepositoryItemButtonEdit, which lands in the
                ' Catch below and stops the handler before the page is selected.
                CType(cboPage1_01.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_01.Properties.ReadOnly = False
                CType(cboPage1_02.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_02.Properties.ReadOnly = False
                CType(cboPage1_03.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_03.Properties.ReadOnly = False
                CType(cboPage1_04.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_04.Properties.ReadOnly = False
                CType(cboPage1_05.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_05.Properties.ReadOnly = False
                CType(cboPage1_06.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_06.Properties.ReadOnly = False
                CType(cboPage1_07.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_07.Properties.ReadOnly = False
                CType(cboPage1_08.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_08.Properties.ReadOnly = False
                CType(cboPage1_09.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_09.Properties.ReadOnly = False
                CType(cboPage1_10.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_10.Properties.ReadOnly = False
                CType(cboPage1_11.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_11.Properties.ReadOnly = False
                CType(cboPage1_12.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage1_12.Properties.ReadOnly = False
                ' As on the Terms page, UpdateData runs only when editing is enabled and before
                ' BindData_1 fills page 1.
                UpdateData()
            End If
            tabChangeTicket.SelectedTabPage = pge1
            ' Binding happens on every click regardless of the save setting, so the page is
            ' refreshed even in read-only mode.
            BindData_1()
        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    '======================START OF PAGE-2=========================================================================================================
    Private Sub btnPage2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage2.ItemClick
        Try
            Me.Text = "Change TicketControl - Page 2"
            If Startup.objConfiguration.SaveConfigSettings = Trim("Y") Then
                btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                CType(cboPage2_01.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage2_01.Properties.ReadOnly = False
                CType(cboPage2_02.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage2_02.Properties.ReadOnly = False
                CType(cboPage2_03.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage2_03.Properties.ReadOnly = False
                CType(cboPage2_04.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage2_04.Properties.ReadOnly = False
                CType(cboPage2_05.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage2_05.Properties.ReadOnly = False
                CType(cboPage2_06.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage2_06.Properties.ReadOnly = False
                CType(cboPage2_07.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage2_07.Properties.ReadOnly = False
                ' Items 08 to 11 on page 2 are plain text editors with no button, so only their
                ' ReadOnly flag is cleared.
                txtPage2_08.Properties.ReadOnly = False
                txtPage2_09.Properties.ReadOnly = False
                txtPage2_10.Properties.ReadOnly = False
                txtPage2_11.Properties.ReadOnly = False
                CType(cboPage2_12.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage2_12.Properties.ReadOnly = False
                UpdateData()
            End If
            tabChangeTicket.SelectedTabPage = pge2
            ' BindData_2 runs after the tab switch, the same ordering as pages 1 and 3.
            BindData_2()
        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    '=========================PAGE3============================================================================================================
    Private Sub btnPage3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage3.ItemClick
        Try
            Me.Text = "Change TicketControl - Page 3"
            If Startup.objConfiguration.SaveConfigSettings = Trim("Y") Then
                btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                CType(cboPage3_01.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage3_01.Properties.ReadOnly = False
                ' Page 3 mixes button editors (01, 05, 06, 07, 09, 11) with text editors (02, 03,
                ' 04, 08, 10, 12). Only the button editors get their first button shown.
                txtPage3_02.Properties.ReadOnly = False
                txtPage3_03.Properties.ReadOnly = False
                txtPage3_04.Properties.ReadOnly = False
                CType(cboPage3_05.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage3_05.Properties.ReadOnly = False
                CType(cboPage3_06.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage3_06.Properties.ReadOnly = False
                CType(cboPage3_07.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage3_07.Properties.ReadOnly = False
                txtPage3_08.Properties.ReadOnly = False
                CType(cboPage3_09.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage3_09.Properties.ReadOnly = False
                txtPage3_10.Properties.ReadOnly = False
                CType(cboPage3_11.Properties, RepositoryItemButtonEdit).Buttons(0).Visible = True
                cboPage3_11.Properties.ReadOnly = False
                txtPage3_12.Properties.ReadOnly = False
                ' Because UpdateData sits inside the If, switching pages with saving disabled
                ' calls only BindData_3.
                UpdateData()
            End If
            tabChangeTicket.SelectedTabPage = pge3
            BindData_3()
        Catch ex As Exception
            Call MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The log text has no separator between the message and "Error Description", so the
            ' two run together in the log line.
            Me.WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#End Region
End Class
End Namespace
