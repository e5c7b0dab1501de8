' Lets the user move through the system-setting pages of a tabbed form, one ribbon button per
' page, and loads each page's stored values into its editors. Every page handler follows the same
' order: if objConfiguration.SaveConfigSettings is "Y", updatedata runs first, while the old tab
' is still selected; then the new tab is selected, ChangeStateControl runs, and the page's bind
' method fills the controls. The bind methods ask objConfiguration for a DataSet of key/value
' rows. They pick each row by its chrid key and copy its trimmed chrparamvalue into one control.
' Errors are shown to the user and written to the log, and the form stays open.
Partial Class ChangePSRConfiguration
    Inherits Energy_Trac._Base

    ''' <summary>
    ''' Closes the form. Errors here are only written to the log and no message box is shown, unlike
    ''' the page handlers.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Once Close has run, the next line sets the cursor on a closing form. The Finally
            ' block resets the cursor again whether or not Close throws.
            Me.Close()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                     "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Runs on both the success and the error path, so the wait cursor never stays on
            ' screen.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shows page one. The caption is set before anything else, so it has already changed even if a
    ''' later step throws.
    ''' </summary>
    Private Sub btnPage1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage1.ItemClick
        Try
            Me.Text = "Change System Controls - Page 1"
            ''''''''''''''''''''
            'If the Save Config is Enabled 
            ''''''''''''''''''''
            If objConfiguration.SaveConfigSettings = "Y" Then 'Trap if change is clicked
                ' Runs before SelectedTabPage changes, so whatever tab updatedata works from is
                ' still the one the user was editing. If it throws, the Catch skips the tab switch
                ' and the user stays on the current page.
                updatedata()  'call for the updating of data for corresponding tab
            End If
            '''''
            tabChangeTicket.SelectedTabPage = Me.tab1
            ' Called after the tab is selected and before binding, so it runs against the new page
            ' before that page's values are reloaded.
            ChangeStateControl()
            ' Loads page one's values. binddata_tab1 catches its own errors, so a failed load does
            ' not reach this handler's Catch.
            binddata_tab1()
        Catch ex As Exception
            ' Exceptions that get here come from updatedata, ChangeStateControl or the bind call.
            ' They are shown to the user before being logged.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                     "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnPage2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage2.ItemClick
        Try
            Me.Text = "Change System Controls - Page 2"
            ''''''''''''''''''''
            'If the Save Config is Enabled 
            ''''''''''''''''''''
            If objConfiguration.SaveConfigSettings = "Y" Then 'Trap if change is clicked
                updatedata()  'call for the updating of data for corresponding tab
            End If
            '''''
            tabChangeTicket.SelectedTabPage = Me.tab2
            ' Same order as page one: save the outgoing tab if enabled, select, set control state,
            ' then bind. BindData_Tab2 also handles its own errors.
            ChangeStateControl()
            BindData_Tab2()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                     "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnPage3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage3.ItemClick
        Try
            ' The caption names the page by its content, unlike the numbered captions on the other
            ' pages.
            Me.Text = "Change System Controls - LP Items"
            ''''''''''''''''''''
            'If the Save Config is Enabled 
            ''''''''''''''''''''
            If objConfiguration.SaveConfigSettings = "Y" Then 'Trap if change is clicked
                updatedata()  'call for the updating of data for corresponding tab
            End If
            '''''
            tabChangeTicket.SelectedTabPage = Me.tab3
            ChangeStateControl()
            ' Binds the third tab through the same save, select, state and bind order as the other
            ' pages.
            BindData_Tab3()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                    "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnPage4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage4.ItemClick
        Try
            Me.Text = "Change System Controls - Spec Petro"
            ''''''''''''''''''''
            'If the Save Config is Enabled 
            ''''''''''''''''''''
            If objConfiguration.SaveConfigSettings = "Y" Then 'Trap if change is clicked
                updatedata()  'call for the updating of data for corresponding tab
            End If
            '''''
            tabChangeTicket.SelectedTabPage = Me.tab4
            ChangeStateControl()
            ' Binds the fourth tab after ChangeStateControl, following the shared page order.
            Binddata_Tab4()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                    "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub


    Private Sub btnPage5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage5.ItemClick
        Try
            Me.Text = "Change System Controls - Page 5"
            ''''''''''''''''''''
            'If the Save Config is Enabled 
            ''''''''''''''''''''
            If objConfiguration.SaveConfigSettings = "Y" Then 'Trap if change is clicked
                updatedata()  'call for the updating of data for corresponding tab
            End If
            '''''

            tabChangeTicket.SelectedTabPage = Me.tab5
            ' The fifth tab follows the same order as the other pages: ChangeStateControl first,
            ' then binding.
            ChangeStateControl()
            Binddata_Tab5()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                   "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnPage6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage6.ItemClick
        Try
            Me.Text = "Change System Controls - Page 6"
            ''''''''''''''''''''
            'If the Save Config is Enabled 
            ''''''''''''''''''''
            If objConfiguration.SaveConfigSettings = "Y" Then 'Trap if change is clicked
                updatedata()  'call for the updating of data for corresponding tab
            End If
            ' The tab is selected right after the optional save, as on every other page.
            tabChangeTicket.SelectedTabPage = Me.tab6
            ChangeStateControl()
            Binddata_Tab6()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                   "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnPage7_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage7.ItemClick
        Try
            Me.Text = "Change System Controls - Page 7"
            ''''''''''''''''''''
            'If the Save Config is Enabled 
            ''''''''''''''''''''
            If objConfiguration.SaveConfigSettings = "Y" Then 'Trap if change is clicked
                updatedata()  'call for the updating of data for corresponding tab
            End If
            '''''
            tabChangeTicket.SelectedTabPage = Me.tab7
            ChangeStateControl()
            BindData_Tab7()
            ' Read after BindData_Tab7, so strEnableKey keeps whatever the combo holds once the
            ' page has been bound, not what it showed before. This is the only page handler that
            ' keeps such a snapshot.
            strEnableKey = ComboBoxEdit1.EditValue  'store value
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                    "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub


    Private Sub btnPage8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPage8.ItemClick
        Try
            Me.Text = "Change System Controls - Drive Map"
            ''''''''''''''''''''
            'If the Save Config is Enabled 
            ''''''''''''''''''''
            If objConfiguration.SaveConfigSettings = "Y" Then 'Trap if change is clicked
                updatedata()  'call for the updating of data for corresponding tab
            End If
            '''''
            tabChangeTicket.SelectedTabPage = Me.tab8
            ChangeStateControl()
            ' Binds the eighth tab after the same save, select and state steps as the other pages.
            BindData_Tab8()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                   "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub


    ''' <summary>
    ''' Fills page one's editors from table tblSystemSetupPageOne. Each setting is one row keyed by
    ''' chrid, and its value is in chrparamvalue.
    ''' </summary>
    Private Sub binddata_tab1()
        Dim objDataSet As New DataSet
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The method returns False on failure and fills the DataSet passed in. The generic
            ' message thrown here is what the user sees; strErrMsg is not added to it.
            If objConfiguration.GetSystemSetupPageOne(objDataSet, strErrMsg) = False Then
                Throw New Exception("An error has occurred selecting the " & _
                    "configuration data.")
            End If

            ' If the table is empty, no control is touched and the editors keep the values they
            ' already had.
            If objDataSet.Tables("tblSystemSetupPageOne").Rows.Count > 0 Then

                ' Select returns the rows whose chrid matches, and (0) takes the first one. For
                ' example, a stax_state row with a chrparamvalue padded with spaces arrives here
                ' already trimmed. If a key has no row, indexing (0) throws. The Catch then
                ' handles it, and the editors below that point keep their old values.
                txtPage1_01.Text = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'stax_state'")(0)("chrparamvalue").ToString.Trim
                cboPage1_02.EditValue = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'degreedays'")(0)("chrparamvalue").ToString.Trim
                txtPage1_03.Text = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'host_type'")(0)("chrparamvalue").ToString.Trim
                txtPage1_04.Text = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'bill_date'")(0)("chrparamvalue").ToString.Trim
                txtPage1_05.Text = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'last_tick'")(0)("chrparamvalue").ToString.Trim
                txtPage1_06.Text = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'last_ladr'")(0)("chrparamvalue").ToString.Trim
                txtPage1_07.Text = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'last_tran'")(0)("chrparamvalue").ToString.Trim
                txtPage1_08.Text = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'last_deld'")(0)("chrparamvalue").ToString.Trim
                txtPage1_09.Text = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'last_rpay'")(0)("chrparamvalue").ToString.Trim
                txtPage1_10.Text = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'mtr_if_num'")(0)("chrparamvalue").ToString.Trim
                txtPage1_11.Text = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'mtr_if_typ'")(0)("chrparamvalue").ToString.Trim
                ' Combo editors receive the value through EditValue rather than Text, so the
                ' stored string is matched against the combo's items.
                cboPage1_12.EditValue = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'enable_auto_split_LCMID'")(0)("chrparamvalue").ToString.Trim
                ComboBoxEdit2.EditValue = objDataSet.Tables("tblSystemSetupPageOne").Select("chrid = 'MeterReconcilation'")(0)("chrparamvalue").ToString.Trim
            End If
        Catch ex As Exception
            ' Errors are handled inside this method, so callers go on as if the bind succeeded.
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                    "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' The cursor is restored even when the load fails partway through.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills page two's editors from table tblSystemSetupPageTwo, using the same
    ''' chrid-to-chrparamvalue lookup as page one.
    ''' </summary>
    Private Sub BindData_Tab2()
        Dim objDataSet As New DataSet
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Same failure handling as page one: on a False return a generic exception is raised,
            ' which the Catch below shows and logs.
            If objConfiguration.GetSystemSetupPageTwo(objDataSet, strErrMsg) = False Then
                Throw New Exception("An error has occurred selecting the " & _
                    "configuration data.")
            End If

            ' If the table has no rows, every page two control keeps its current value.
            If objDataSet.Tables("tblSystemSetupPageTwo").Rows.Count > 0 Then

                ' The flag settings on this page go into combo editors through EditValue, while
                ' the item codes at 03 to 07 go into text editors through Text.
                cboPage2_01.EditValue = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'use_tick_num_for_rec'")(0)("chrparamvalue").ToString.Trim
                cboPage2_02.EditValue = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'terms_on_chg_ticket'")(0)("chrparamvalue").ToString.Trim
                txtPage2_03.Text = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'standard_lp_item'")(0)("chrparamvalue").ToString.Trim
                txtPage2_04.Text = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'lowest_fuel_id'")(0)("chrparamvalue").ToString.Trim
                txtPage2_05.Text = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'highest_fuel_item'")(0)("chrparamvalue").ToString.Trim
                txtPage2_06.Text = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'unleaded_gasohol_item'")(0)("chrparamvalue").ToString.Trim
                txtPage2_07.Text = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'prem_gas_item'")(0)("chrparamvalue").ToString.Trim
                cboPage2_08.EditValue = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'special_petro_items'")(0)("chrparamvalue").ToString.Trim
                cboPage2_09.EditValue = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'display_remittance'")(0)("chrparamvalue").ToString.Trim
                cboPage2_10.EditValue = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'printsalesjournalgrid'")(0)("chrparamvalue").ToString.Trim
                cboPage2_11.EditValue = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'auto_receive'")(0)("chrparamvalue").ToString.Trim
                cboPage2_12.EditValue = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'use_status_code'")(0)("chrparamvalue").ToString.Trim
                ' The last key on page two. Its lookup is written with a different letter case
                ' from the other keys.
                cboPage2_13.EditValue = objDataSet.Tables("tblSystemSetupPageTwo").Select("chrid = 'Use_Invoicefor_Ticket'")(0)("chrparamvalue").ToString.Trim
            End If

        Catch ex As Exception
            ' A missing key or a failed fetch stops binding at that point. The message and log
            ' entry record which exception occurred.
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" & ex.Message & _
                   "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' The cursor is reset whether binding finished or stopped partway through.
            Me.Cursor = Cursors.Default
        End Try
    End Sub


End Class
