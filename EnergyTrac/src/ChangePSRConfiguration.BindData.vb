' Loads stored system configuration into the editors on tabs three to nine of the settings form,
' and writes the selected tab's editors back. Each BindData routine asks objConfiguration to fill
' a new DataSet with one named table of key/value rows. It then finds each key in the chrid column
' and copies the trimmed chrparamvalue into one fixed editor. updatedata works the other way: it
' walks the controls of the selected tab page, sends each editor's Tag as the key and its text as
' the value, then copies a few editor values onto objConfiguration properties. Every routine
' shares one error path: it shows the message, logs it through WriteLog, and resets the cursor.
Imports EnergyTracBusinessObjects
Imports RenroRia
Imports DevExpress.LookAndFeel
Imports System.IO.Ports
Imports System.Management
Imports DevExpress.XtraEditors

Partial Public Class ChangePSRConfiguration
    Inherits _Base

#Region "UserDefinedFunctions"

    ''' <summary>
    ''' Fills the twelve LP item boxes from tblSystemLPItems. DataTable.Select returns an array of
    ''' matching rows, and index 0 takes the first match. If a key is absent, the array is empty and
    ''' the indexing throws. The catch then reports it, and the boxes after that key are left
    ''' unfilled.
    ''' </summary>
    Private Sub BindData_Tab3()

        ' A new DataSet on each call, so rows from an earlier load never mix with this one.
        Dim ds As New DataSet

        Try

            ' The wait cursor is set before the data call and reset in Finally, so it is cleared
            ' even when the load throws.
            Cursor = Cursors.WaitCursor
            ' The data call reports failure through its Boolean result and fills strErrMsg. The
            ' failure is turned into an exception here so it reaches the shared catch, which shows
            ' the fixed text below rather than strErrMsg.
            If Not objConfiguration.GetSystemLPItems(ds, strErrMsg) Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            ' When the table has no rows, the boxes are left untouched and keep whatever they held
            ' before.
            If ds.Tables("tblSystemLPItems").Rows.Count > 0 Then
                ' Trim removes surrounding spaces from the stored value, so a stored value of "105
                ' " shows as "105".
                txtLPItemNumber1.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item1'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber2.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item2'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber3.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item3'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber4.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item4'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber5.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item5'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber6.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item6'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber7.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item7'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber8.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item8'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber9.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item9'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber10.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item10'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber11.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item11'")(0).Item("chrparamvalue").ToString.Trim
                txtLPItemNumber12.Text = ds.Tables("tblSystemLPItems").Select("chrid = 'lp_item12'")(0).Item("chrparamvalue").ToString.Trim
            End If

        Catch ex As Exception
            ' The error is shown to the user and also logged with its stack trace. The method then
            ' returns normally, so the caller gets no signal that loading failed.
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the LP item load, for the twelve special petroleum item boxes keyed
    ''' special_petro_item1 to special_petro_item12 in tblSystemSplPetro.
    ''' </summary>
    Private Sub Binddata_Tab4()

        Dim ds As New DataSet

        Try

            Cursor = Cursors.WaitCursor
            If Not objConfiguration.GetSystemSplPetro(ds, strErrMsg) Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            ' With an empty tblSystemSplPetro, all twelve boxes keep their earlier text.
            If ds.Tables("tblSystemSplPetro").Rows.Count > 0 Then
                txtSpecialPetroleumItemNumber1.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item1'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber2.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item2'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber3.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item3'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber4.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item4'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber5.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item5'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber6.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item6'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber7.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item7'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber8.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item8'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber9.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item9'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber10.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item10'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber11.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item11'")(0).Item("chrparamvalue").ToString.Trim
                txtSpecialPetroleumItemNumber12.Text = ds.Tables("tblSystemSplPetro").Select("chrid = 'special_petro_item12'")(0).Item("chrparamvalue").ToString.Trim
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Loads the page five editors, a mix of text boxes and combos. Combos get the stored string
    ''' through EditValue rather than Text, so it becomes the combo's value. Each key is looked up
    ''' on its own, so the order of the assignments does not need to match the row order of the
    ''' table.
    ''' </summary>
    Private Sub Binddata_Tab5()

        Dim ds As New DataSet

        Try

            Cursor = Cursors.WaitCursor
            If Not objConfiguration.GetSystemSetupPageFive(ds, strErrMsg) Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            If ds.Tables("tblSystemSetupPageFive").Rows.Count > 0 Then
                ' The page five editors numbered 11 and 12 are not filled here; BindData_Tab9
                ' fills them from the page nine table.
                txtPage5_01.Text = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'loc_no'")(0).Item("chrparamvalue").ToString.Trim
                ' A combo's EditValue takes the stored string as is. For example, a stored "Y"
                ' selects Y only if Y is among the combo's values.
                cboPage5_02.EditValue = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'allow_multiple_drivers'")(0).Item("chrparamvalue").ToString.Trim
                txtPage5_03.Text = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'loc_name'")(0).Item("chrparamvalue").ToString.Trim
                cboPage5_04.EditValue = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'gauge_bulk'")(0).Item("chrparamvalue").ToString.Trim
                txtPage5_05.Text = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'bulk_loc'")(0).Item("chrparamvalue").ToString.Trim
                txtPage5_06.Text = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'coop_name'")(0).Item("chrparamvalue").ToString.Trim
                txtPage5_07.Text = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'coop_adr1'")(0).Item("chrparamvalue").ToString.Trim
                txtPage5_08.Text = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'coop_adr2'")(0).Item("chrparamvalue").ToString.Trim
                cboPage5_09.EditValue = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'show_LC_progress'")(0).Item("chrparamvalue").ToString.Trim
                txtPage5_10.Text = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'backup_interval'")(0).Item("chrparamvalue").ToString.Trim
                cboPage5_13.EditValue = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'system_type'")(0).Item("chrparamvalue").ToString.Trim
                ' Every key read here must exist in tblSystemSetupPageFive. Otherwise the empty
                ' Select result throws at that line, and later editors keep their old values.
                cboPage5_14.EditValue = ds.Tables("tblSystemSetupPageFive").Select("chrid = 'Print_Extra_LC_Character'")(0).Item("chrparamvalue").ToString.Trim
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Loads the page six editors from tblSystemSetupPageSix using the same lookup-by-chrid
    ''' pattern. Text boxes get Text and combos get EditValue.
    ''' </summary>
    Private Sub Binddata_Tab6()

        Dim ds As New DataSet

        Try

            Cursor = Cursors.WaitCursor
            If Not objConfiguration.GetSystemSetupPageSix(ds, strErrMsg) Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            ' Only a non-empty table is read; otherwise every page six editor keeps its current
            ' content.
            If ds.Tables("tblSystemSetupPageSix").Rows.Count > 0 Then
                cboPage6_01.EditValue = ds.Tables("tblSystemSetupPageSix").Select("chrid = 'consolodation_switch'")(0).Item("chrparamvalue").ToString.Trim
                txtPage6_02.Text = ds.Tables("tblSystemSetupPageSix").Select("chrid = 'minor_code'")(0).Item("chrparamvalue").ToString.Trim
                cboPage6_03.EditValue = ds.Tables("tblSystemSetupPageSix").Select("chrid = 'cons_all_or_drivers'")(0).Item("chrparamvalue").ToString.Trim
                cboPage6_04.EditValue = ds.Tables("tblSystemSetupPageSix").Select("chrid = 'use_consol_imp_exp'")(0).Item("chrparamvalue").ToString.Trim
                ' Connection and directory settings are shown as plain trimmed text. No path or
                ' format check happens on load.
                txtPage6_05.Text = ds.Tables("tblSystemSetupPageSix").Select("chrid = 'pyrotransconnection'")(0).Item("chrparamvalue").ToString.Trim
                txtPage6_06.Text = ds.Tables("tblSystemSetupPageSix").Select("chrid = 'pyrotranspwd'")(0).Item("chrparamvalue").ToString.Trim
                txtPage6_07.Text = ds.Tables("tblSystemSetupPageSix").Select("chrid = 'remotesenddir'")(0).Item("chrparamvalue").ToString.Trim
                txtPage6_08.Text = ds.Tables("tblSystemSetupPageSix").Select("chrid = 'localsenddir'")(0).Item("chrparamvalue").ToString.Trim
                txtPage6_09.Text = ds.Tables("tblSystemSetupPageSix").Select("chrid = 'remoterecdir'")(0).Item("chrparamvalue").ToString.Trim
                txtPage6_10.Text = ds.Tables("tblSystemSetupPageSix").Select("chrid = 'localrecdir'")(0).Item("chrparamvalue").ToString.Trim
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Loads page seven from tblSystemSetupPageSeven. The shortcut-key setting is stored as the
    ''' text True or False, while its combo shows Y or N, so it is translated on load and translated
    ''' back in updatedata.
    ''' </summary>
    Private Sub BindData_Tab7()

        Dim ds As New DataSet

        Try

            Cursor = Cursors.WaitCursor
            If Not objConfiguration.GetSystemSetupPageSeven(ds, strErrMsg) Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            ' An empty tblSystemSetupPageSeven skips every assignment below, including the
            ' shortcut-key translation.
            If ds.Tables("tblSystemSetupPageSeven").Rows.Count > 0 Then


                txtPage7_01.Text = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'coopname_in_ex'")(0).Item("chrparamvalue").ToString.Trim
                txtPage7_02.Text = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'state_in_ex'")(0).Item("chrparamvalue").ToString.Trim
                txtPage7_03.Text = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'state_in_ex_only'")(0).Item("chrparamvalue").ToString.Trim
                txtPage7_04.Text = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'coopname_in_ex_used'")(0).Item("chrparamvalue").ToString.Trim
                txtPage7_05.Text = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'cust_num_limit'")(0).Item("chrparamvalue").ToString.Trim
                ' From here the stored strings go to combos through EditValue, so each must match
                ' one of that combo's values to appear selected.
                cboPage7_06.EditValue = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'greater_less_limit'")(0).Item("chrparamvalue").ToString.Trim
                cboPage7_07.EditValue = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'show_all_or_posted'")(0).Item("chrparamvalue").ToString.Trim
                cboPage7_08.EditValue = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'use_item_or_gl'")(0).Item("chrparamvalue").ToString.Trim
                cboPage7_09.EditValue = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'use_other_invoice_type'")(0).Item("chrparamvalue").ToString.Trim
                cboPage7_10.EditValue = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'print_credit_message'")(0).Item("chrparamvalue").ToString.Trim
                cboPage7_11.EditValue = ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'set_recent_range'")(0).Item("chrparamvalue").ToString.Trim
                ' Only the exact trimmed text "True" maps to Y. Any other stored value, including
                ' an empty one, shows N.
                If ds.Tables("tblSystemSetupPageSeven").Select("chrid = 'SHOWSHORTCUTKEY'")(0).Item("chrparamvalue").ToString.Trim = "True" Then
                    ComboBoxEdit1.EditValue = "Y"
                Else
                    ComboBoxEdit1.EditValue = "N"
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Loads page eight from tblSystemSetupPageEight using the same key lookup. Both cboPage8_08
    ''' and txtPage8_08 are filled here, from different keys.
    ''' </summary>
    Private Sub BindData_Tab8()

        Dim ds As New DataSet

        Try

            Cursor = Cursors.WaitCursor
            If Not objConfiguration.GetSystemSetupPageEight(ds, strErrMsg) Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            ' When this table is empty, the page eight editors keep their prior values, including
            ' cboPage8_02, which updatedata later copies to UseDriveMapping.
            If ds.Tables("tblSystemSetupPageEight").Rows.Count > 0 Then
                cboPage8_01.EditValue = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'auto_resend_save'")(0).Item("chrparamvalue").ToString.Trim
                cboPage8_02.EditValue = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'use_drive_mapping'")(0).Item("chrparamvalue").ToString.Trim
                txtPage8_03.Text = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'dm_user_name'")(0).Item("chrparamvalue").ToString.Trim
                txtPage8_04.Text = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'dm_user_pwd'")(0).Item("chrparamvalue").ToString.Trim
                txtPage8_05.Text = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'dm_drive_letter'")(0).Item("chrparamvalue").ToString.Trim
                txtPage8_06.Text = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'dm_server_ip'")(0).Item("chrparamvalue").ToString.Trim
                txtPage8_07.Text = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'dm_directory'")(0).Item("chrparamvalue").ToString.Trim
                txtPage8_08.Text = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'dm_eDocs'")(0).Item("chrparamvalue").ToString.Trim
                ' cboPage8_08 takes the use_vpn value, separate from txtPage8_08 filled just above
                ' from dm_eDocs.
                cboPage8_08.EditValue = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'use_vpn'")(0).Item("chrparamvalue").ToString.Trim
                txtPage8_09.Text = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'vpn_name'")(0).Item("chrparamvalue").ToString.Trim
                txtPage8_10.Text = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'vpn_user_name'")(0).Item("chrparamvalue").ToString.Trim
                txtPage8_11.Text = ds.Tables("tblSystemSetupPageEight").Select("chrid = 'vpn_user_pwd'")(0).Item("chrparamvalue").ToString.Trim
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Loads page nine from tblSystemSetupPageNine: the two page five combos numbered 11 and 12,
    ''' and the copy-count boxes txt91 to txt98.
    ''' </summary>
    Private Sub BindData_Tab9()

        Dim ds As New DataSet

        Try

            Cursor = Cursors.WaitCursor
            If Not objConfiguration.GetSystemSetupPageNine(ds, strErrMsg) Then
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            If ds.Tables("tblSystemSetupPageNine").Rows.Count > 0 Then
                cboPage5_11.EditValue = ds.Tables("tblSystemSetupPageNine").Select("chrid = 'DevXpress Reports'")(0).Item("chrparamvalue").ToString.Trim
                ' An empty stored printer name is shown as None. A value of only spaces trims to
                ' empty and also gives None, while "PrinterA" would be shown as is.
                If ds.Tables("tblSystemSetupPageNine").Select("chrid = 'Printer Name'")(0).Item("chrparamvalue").ToString.Trim = "" Then
                    cboPage5_12.EditValue = "None"
                Else
                    cboPage5_12.EditValue = ds.Tables("tblSystemSetupPageNine").Select("chrid = 'Printer Name'")(0).Item("chrparamvalue").ToString.Trim
                End If
                ' Copy counts are copied as text. No numeric check is done on load, so a
                ' non-numeric stored value appears unchanged.
                txt91.Text = ds.Tables("tblSystemSetupPageNine").Select("chrid = 'No_of_Copies_Invoice'")(0).Item("chrparamvalue").ToString.Trim
                txt92.Text = ds.Tables("tblSystemSetupPageNine").Select("chrid = 'No_of_Copies_Payment'")(0).Item("chrparamvalue").ToString.Trim
                txt93.Text = ds.Tables("tblSystemSetupPageNine").Select("chrid = 'No_of_Copies_VI'")(0).Item("chrparamvalue").ToString.Trim
                txt94.Text = ds.Tables("tblSystemSetupPageNine").Select("chrid = 'No_of_Copies_LPHosing'")(0).Item("chrparamvalue").ToString.Trim
                txt95.Text = ds.Tables("tblSystemSetupPageNine").Select("chrid = 'No_of_Copies_LPTransfer'")(0).Item("chrparamvalue").ToString.Trim
                txt96.Text = ds.Tables("tblSystemSetupPageNine").Select("chrid = 'No_of_Copies_Transfers'")(0).Item("chrparamvalue").ToString.Trim
                txt97.Text = ds.Tables("tblSystemSetupPageNine").Select("chrid = 'No_of_Copies_BOL'")(0).Item("chrparamvalue").ToString.Trim
                txt98.Text = ds.Tables("tblSystemSetupPageNine").Select("chrid = 'No_of_Copies_SJ '")(0).Item("chrparamvalue").ToString.Trim
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Saves the selected tab page. Each control's Tag is sent as the configuration key with the
    ''' control's current value, one UpdateConfigurationData call per control. It then copies the
    ''' meter type, billing date, drive-mapping and shortcut-key values onto objConfiguration.
    ''' </summary>
    Private Sub updatedata()
        Try
            Cursor = Cursors.WaitCursor

            Dim ControlCount As Integer

            ' Index of the last control on the selected page. The loop counts down from here to 0,
            ' so an empty page gives -1 and the loop body never runs.
            ControlCount = CType(tabChangeTicket.SelectedTabPage, Control).Controls.Count - 1

            While (ControlCount >= 0)
                Dim ctrl As New Control
                ' Only direct children of the tab page are visited. Editors nested inside a panel
                ' or group on the page are not reached by this walk.
                ctrl = CType(tabChangeTicket.SelectedTabPage, Control).Controls(ControlCount)
                ' The shortcut-key combo is matched by identity before the type tests. This saves
                ' it as True or False instead of its displayed Y or N, matching the load in
                ' BindData_Tab7.
                If ctrl Is ComboBoxEdit1 Then
                    If ComboBoxEdit1.EditValue = "Y" Then
                        ' CStr(True) gives the text "True", which BindData_Tab7 compares against
                        ' when reloading. Any combo value other than Y is saved as False.
                        If Not objConfiguration.UpdateConfigurationData(Trim(ctrl.Tag), CStr(True), strErrMsg) Then
                            Throw New Exception("An error has occurred updating the configuration data.")
                        End If
                    Else
                        If Not objConfiguration.UpdateConfigurationData(Trim(ctrl.Tag), CStr(False), strErrMsg) Then
                            Throw New Exception("An error has occurred updating the configuration data.")
                        End If
                    End If

                ElseIf TypeOf ctrl Is TextEdit Then
                    ' A failed update throws at once, so controls not yet reached in the reverse
                    ' walk are not sent.
                    If Not objConfiguration.UpdateConfigurationData(ctrl.Tag, ctrl.Text, strErrMsg) Then
                        Throw New Exception("An error has occurred updating the configuration data.")
                    End If
                ElseIf TypeOf ctrl Is ComboBoxEdit Then
                    If Not objConfiguration.UpdateConfigurationData(Trim(ctrl.Tag), ctrl.Text, strErrMsg) Then
                        Throw New Exception("An error has occurred updating the configuration data.")
                    End If
                End If
                ' Counting down walks the page's controls from the last index to the first.
                ControlCount -= 1
            End While

            ' These values are read from editors on other pages as well, whichever page was just
            ' saved, so those editors must already hold loaded values.
            objConfiguration.MeterType = txtPage1_11.Text
            ' CDate throws when the billing date text is not a valid date. The catch then reports
            ' it, and the updates already sent in the loop are not undone here.
            objConfiguration.BillingDate = CDate(txtPage1_04.Text)
            ' UseDriveMapping receives the combo's EditValue directly, not its trimmed text.
            objConfiguration.UseDriveMapping = cboPage8_02.EditValue

            ' A combo value other than Y or N leaves ShowShortCutKey unchanged.
            If ComboBoxEdit1.EditValue = "Y" Then
                objConfiguration.ShowShortCutKey = True
            ElseIf ComboBoxEdit1.EditValue = "N" Then
                objConfiguration.ShowShortCutKey = False
            End If

            ' strEnableKey is compared with the current combo value. When they differ,
            ' EnableShortcutkey becomes Yes, so strEnableKey N with combo Y gives Yes, while equal
            ' values give No.
            If strEnableKey <> ComboBoxEdit1.EditValue Then
                objConfiguration.EnableShortcutkey = "Yes"
            Else
                objConfiguration.EnableShortcutkey = "No"
            End If

        Catch ex As Exception
            ' On any failure, the loop or property copies stop and the user sees the message. The
            ' same text, with the stack trace, goes to the log.
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change System Settings: Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            ' The cursor is reset whether the save finished or stopped at an error.
            Cursor = Cursors.Default

        End Try
    End Sub

#End Region

End Class
