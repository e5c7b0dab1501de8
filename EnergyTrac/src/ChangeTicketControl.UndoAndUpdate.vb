' Drives the configuration editing screen's toolbar. Each page button saves the tab page currently
' shown, switches the tab control to its own page and reloads that page's stored values, while
' Undo reloads the current page without saving. Saving walks the selected page's editors and
' writes each one's Text under the key held in its Tag; the terms page is the exception and saves
' a single memo. Loading fetches a DataSet whose tblConfigPage rows map onto the page's editors by
' position. The selected tab page is the shared state, so UpdateData must run before
' SelectedTabPage changes or it would save the page being opened instead of the one being left.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class ChangeTicketControl
    Inherits Energy_Trac._Base

    ''' <summary>
    ''' When SaveConfigSettings is "Y", unlocks the five prepaid fuel fields and saves the page
    ''' still on screen. Otherwise it only opens pge6 and loads its values.
    ''' </summary>
    Private Sub btnPPDTax_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPPDTax.ItemClick
        Try
            Me.Text = "Change TicketControl  - PPD Tax"
            ' Trim("Y") is simply "Y", so this is an exact match. Values such as "y" or "Y " skip
            ' both the unlock and the save.
            If objConfiguration.SaveConfigSettings = Trim("Y") Then
                txtPrepaidFuel1.Properties.ReadOnly = False
                txtPrepaidFuel2.Properties.ReadOnly = False
                txtPrepaidFuel3.Properties.ReadOnly = False
                txtPrepaidFuel4.Properties.ReadOnly = False
                txtPrepaidFuel5.Properties.ReadOnly = False
                ' Runs before the tab switch below, so SelectedTabPage is still the page being
                ' left and its editors are the ones written.
                UpdateData()
            End If
            tabChangeTicket.SelectedTabPage = pge6
            ' Loading after the switch fills pge6 with stored values, replacing whatever the
            ' editors held before.
            BindData_PPDTax()
        Catch ex As Exception
            ' Errors are shown and logged with the stack trace and FindLineNumber's result, and
            ' are not rethrown. The same pattern is used by every method here.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the PPD tax handler, but it unlocks six price level fields and opens pge5.
    ''' </summary>
    Private Sub btnPriceLevel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPriceLevel.ItemClick
        Try
            Me.Text = "Change TicketControl - Price Level"
            If objConfiguration.SaveConfigSettings = Trim("Y") Then
                txtPriceLevel1.Properties.ReadOnly = False
                txtPriceLevel2.Properties.ReadOnly = False
                txtPriceLevel3.Properties.ReadOnly = False
                txtPriceLevel4.Properties.ReadOnly = False
                txtPriceLevel5.Properties.ReadOnly = False
                txtPriceLevel6.Properties.ReadOnly = False
                UpdateData()
            End If
            tabChangeTicket.SelectedTabPage = pge5
            BindData_PriceLevel()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Besides unlocking fields, this shows the Save and Undo toolbar items and hides cboPage4_12
    ''' and lbleSignature. It then opens pge7, the page this handler treats as page 4.
    ''' </summary>
    Private Sub btnPage4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage4.ItemClick
        Try
            Me.Text = "Change TicketControl - Page 4"
            If objConfiguration.SaveConfigSettings = Trim("Y") Then

                btnSave.Visibility = BarItemVisibility.Always
                btnUndo.Visibility = BarItemVisibility.Always
                ' Item(0) is the editor's first button. Making it visible lets the list be opened,
                ' while ReadOnly False allows typing into the box.
                cboPage4_01.Properties.Buttons.Item(0).Visible = True
                cboPage4_01.Properties.ReadOnly = False

                txtPage4_02.Properties.ReadOnly = False
                cboPage4_03.Properties.Buttons.Item(0).Visible = True
                cboPage4_03.Properties.ReadOnly = False
                cboPage4_04.Properties.Buttons.Item(0).Visible = True
                cboPage4_04.Properties.ReadOnly = False
                cboPage4_05.Properties.Buttons.Item(0).Visible = True
                cboPage4_05.Properties.ReadOnly = False
                cboPage4_06.Properties.Buttons.Item(0).Visible = True
                cboPage4_06.Properties.ReadOnly = False
                cboPage4_07.Properties.Buttons.Item(0).Visible = True
                cboPage4_07.Properties.ReadOnly = False
                cboPage4_08.Properties.Buttons.Item(0).Visible = True
                cboPage4_08.Properties.ReadOnly = False
                cboPage4_09.Properties.Buttons.Item(0).Visible = True
                cboPage4_09.Properties.ReadOnly = False
                cboPage4_10.Properties.Buttons.Item(0).Visible = True
                cboPage4_10.Properties.ReadOnly = False
                txtPage4_11.Properties.ReadOnly = False
                cboPage4_12.Visible = False
                lbleSignature.Visible = False
                UpdateData()
            End If

            ' This call runs whether or not the flag is "Y", so the page being left is saved in
            ' both modes. With the flag set, that page is written a second time by the call above.
            UpdateData()
            ' Page 4 lives on pge7; pge4 is the terms page that UpdateData and Undo handle
            ' separately.
            tabChangeTicket.SelectedTabPage = pge7
            BindData_4()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Discards unsaved edits by reloading only the currently selected page from storage.
    ''' </summary>
    Private Sub btnUndo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Dispatch uses the tab page's Name string, so renaming a page breaks Undo for it.
            ' Names not listed fall through with nothing reloaded.
            Select Case tabChangeTicket.SelectedTabPage.Name
                Case "pge1"
                    BindData_1()
                Case "pge2"
                    BindData_2()
                Case "pge3"
                    BindData_3()
                Case "pge4"
                    ' The terms page reloads through its own binder, matching its special case in
                    ' UpdateData.
                    bindata_Terms()
                Case "pge5"
                    BindData_PriceLevel()
                Case "pge6"
                    BindData_PPDTax()
                Case "pge7"
                    BindData_4()
                Case "pge8"
                    BindData_5()
                Case "pge9"
                    BindData_6()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Writes the selected tab page's values back through objConfiguration. Callers must run it
    ''' before changing SelectedTabPage.
    ''' </summary>
    Sub UpdateData()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The terms page holds one memo whose Tag is the key passed to UpdateTermsMessage.
            ' Every other page stores one setting per editor.
            If tabChangeTicket.SelectedTabPage.Name = "pge4" Then
                If objConfiguration.UpdateTermsMessage(MemoEdit1.Tag, MemoEdit1.Text, strErrmsg) = False Then
                    Throw New Exception(strErrmsg)
                End If
            Else
                Dim i As Integer
                ' Only direct children of the page are visited, so an editor placed inside a panel
                ' or group on the page is not saved. Walking backwards changes only the order in
                ' which settings are written.
                For i = tabChangeTicket.SelectedTabPage.Controls.Count - 1 To 0 Step -1
                    Dim ctl As New Control
                    ctl = tabChangeTicket.SelectedTabPage.Controls.Item(i)
                    If TypeOf ctl Is TextEdit Then
                        ' Tag carries the setting key and Text the value. The first failure throws
                        ' and ends the loop: editors already written keep their new values, and
                        ' the remaining ones are not written.
                        If objConfiguration.UpdateConfigurationData(ctl.Tag, ctl.Text, strErrmsg) = False Then
                            Throw New Exception(strErrmsg)
                        End If
                    ElseIf TypeOf ctl Is ComboBoxEdit Then
                        If objConfiguration.UpdateConfigurationData(ctl.Tag, ctl.Text, strErrmsg) = False Then
                            Throw New Exception(strErrmsg)
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            ' The error is handled here rather than passed up, so the calling button handler still
            ' switches tabs and reloads after a failed save.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Loads page one's twelve combo boxes from GetLaptopSetupPageOne.
    ''' </summary>
    Private Sub BindData_1()
        Dim dsBindData As New DataSet
        Try
            If objConfiguration.GetLaptopSetupPageOne(dsBindData, strErrmsg) = False Then
                Throw New Exception(strErrmsg)
            End If
            ' Rows map to editors by position, so the row order returned decides which box
            ' receives which value. For example, the fourth row (i = 3) fills cboPage1_04.
            If dsBindData.Tables("tblConfigPage").Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To dsBindData.Tables("tblConfigPage").Rows.Count - 1
                    ' A NULL or empty value leaves the editor's current text untouched rather than
                    ' clearing it. Rows after the twelfth match no branch and are ignored.
                    If Not IsDBNull(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue")) Then
                        If dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue") <> "" Then
                            If i = 0 Then
                                ' Values are trimmed before display, so padding from fixed-width
                                ' storage does not reach the editor.
                                cboPage1_01.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 1 Then
                                cboPage1_02.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 2 Then
                                cboPage1_03.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 3 Then
                                cboPage1_04.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 4 Then
                                cboPage1_05.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 5 Then
                                cboPage1_06.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 6 Then
                                cboPage1_07.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 7 Then
                                cboPage1_08.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 8 Then
                                cboPage1_09.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 9 Then
                                cboPage1_10.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 10 Then
                                cboPage1_11.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 11 Then
                                cboPage1_12.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            End If
                        End If

                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            If Not dsBindData Is Nothing Then
                dsBindData.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Loads page two's editors from GetLaptopSetupPageTwo, using the same positional mapping and
    ''' NULL/empty skip as page one.
    ''' </summary>
    Private Sub BindData_2()
        Dim dsBindData As New DataSet
        Try
            If objConfiguration.GetLaptopSetupPageTwo(dsBindData, strErrmsg) = False Then
                Throw New Exception(strErrmsg)
            End If
            If dsBindData.Tables("tblConfigPage").Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To dsBindData.Tables("tblConfigPage").Rows.Count - 1
                    If Not IsDBNull(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue")) Then
                        If dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue") <> "" Then
                            ' Rows 0 to 6 fill combo boxes, rows 7 to 10 fill text edits, and
                            ' every later row falls to the Else branch.
                            If i = 0 Then
                                cboPage2_01.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 1 Then
                                cboPage2_02.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 2 Then
                                cboPage2_03.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 3 Then
                                cboPage2_04.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 4 Then
                                cboPage2_05.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 5 Then
                                cboPage2_06.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 6 Then
                                cboPage2_07.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 7 Then
                                txtPage2_08.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 8 Then
                                txtPage2_09.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 9 Then
                                txtPage2_10.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            ElseIf i = 10 Then
                                txtPage2_11.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            Else
                                ' The Else catches every index from 11 upward. With 14 rows, rows
                                ' 11, 12 and 13 each overwrite cboPage2_12, and the last non-empty
                                ' one is what remains.
                                cboPage2_12.Text = Trim(dsBindData.Tables("tblConfigPage").Rows(i)("chrParamValue"))
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Ticket Control: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Runs on success and failure alike, releasing the DataSet and restoring the default
            ' cursor.
            If Not dsBindData Is Nothing Then
                dsBindData.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
