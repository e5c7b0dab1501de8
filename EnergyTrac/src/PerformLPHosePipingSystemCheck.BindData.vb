' Fills the hose, piping, tank and valve inspection form for the configured billing date from a
' single data row. BindData asks objBeginDayProcedure for a DataSet and turns a False return into
' an exception that carries the returned message. It then copies the first row of
' tblHosePipingInspectionData into the form: two identifier text boxes, a tested date, twenty-two
' trimmed explanation boxes and twenty-two two-choice radio groups. Each radio group is set from a
' pair of flag columns whose names end in o and d. Any error is shown in a message box and written
' to the log, and the Finally block releases the DataSet and restores the cursor whether or not an
' error occurred.
Imports RenroRia
Imports DevExpress.Utils

Partial Public Class PerformLPHosePipingSystemCheck
    Inherits _Base

#Region " Methods "

    ''' <summary>
    ''' Loads the inspection record for the billing date and pushes its first row into the controls.
    ''' The work runs in one Try block, so any failing step stops the binding at that point, and
    ''' controls not yet reached keep their earlier contents.
    ''' </summary>
    Private Sub BindData()
        ' Declared before the Try so that the Finally block can still reach the DataSet and
        ' dispose it after an exception.
        Dim objData As New DataSet
        Try
            ' The wait cursor is set inside the Try, and the Finally block puts back the default
            ' cursor on both the success and the error path.
            Me.Cursor = Cursors.WaitCursor
            
            ' The call reports success through its Boolean return value and fills objData with the
            ' result tables. On failure its message comes back through strErrMsg, which is the
            ' text thrown on the next line.
            If Not objBeginDayProcedure.GetHosePipingInspectionData(Startup.objConfiguration.BillingDate, objData, strErrMsg) Then
                ' Throwing here sends a failed lookup to the same Catch as every other error, so
                ' the user sees the returned message in the error box and the form is left
                ' unbound.
                Throw New Exception(strErrMsg)
            End If

            ' Only row 0 is ever read. With zero rows the whole block is skipped, and every
            ' control keeps whatever it showed before. If the DataSet has no table by this name,
            ' the Tables indexer returns Nothing, and reading Rows raises an exception that the
            ' Catch reports.
            If objData.Tables("tblHosePipingInspectionData").Rows.Count > 0 Then
                ' Each text column is guarded against DBNull because a late-bound DBNull cannot be
                ' converted to a String for Text, so a null column is shown as an empty box
                ' instead. These two identifier values are assigned without Trim, unlike the
                ' explanation fields below, so any padding in the column is kept.
                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("trcktnknum")) Then
                    txtTruckTankNumber.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("trcktnknum")
                Else
                    txtTruckTankNumber.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("hoseidnum")) Then
                    txtHoseAssemblyIdNumber.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("hoseidnum")
                Else
                    txtHoseAssemblyIdNumber.Text = ""
                End If

                ' Unlike the other columns, hosedate is read without a DBNull check. Adding zero
                ' days leaves the date unchanged, and FormatDateTime with ShortDate shows it in
                ' the current culture's short date form, for example a stored 14:30 on the 3rd day
                ' of a month appears with no time part. If the value cannot be converted, the
                ' exception lands in the Catch and none of the explanation boxes or radio groups
                ' below are filled.
                txtDateTested.Text = FormatDateTime(DateAdd(DateInterval.Day, 0, objData.Tables("tblHosePipingInspectionData").Rows(0).Item("hosedate")), DateFormat.ShortDate)

                ' The explanation columns map in order onto txtExplain01 to txtExplain22.
                ' ToString.Trim strips leading and trailing spaces, so a column holding only
                ' spaces shows as an empty box, just like a null one.
                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose1ex")) Then
                    txtExplain01.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose1ex").ToString.Trim
                Else
                    txtExplain01.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose2ex")) Then
                    txtExplain02.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose2ex").ToString.Trim
                Else
                    txtExplain02.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose3ex")) Then
                    txtExplain03.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose3ex").ToString.Trim
                Else
                    txtExplain03.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose4ex")) Then
                    txtExplain04.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose4ex").ToString.Trim
                Else
                    txtExplain04.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose5ex")) Then
                    txtExplain05.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose5ex").ToString.Trim
                Else
                    txtExplain05.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose6ex")) Then
                    txtExplain06.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose6ex").ToString.Trim
                Else
                    txtExplain06.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose7ex")) Then
                    txtExplain07.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose7ex").ToString.Trim
                Else
                    txtExplain07.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose8ex")) Then
                    txtExplain08.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose8ex").ToString.Trim
                Else
                    txtExplain08.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose9ex")) Then
                    txtExplain09.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose9ex").ToString.Trim
                Else
                    txtExplain09.Text = ""
                End If

                ' Column numbering restarts here while the control numbering continues: piping1exp
                ' to piping8exp fill txtExplain10 to txtExplain17, right after the nine delivery
                ' hose boxes.
                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping1exp")) Then
                    txtExplain10.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping1exp").ToString.Trim
                Else
                    txtExplain10.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping2exp")) Then
                    txtExplain11.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping2exp").ToString.Trim
                Else
                    txtExplain11.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping3exp")) Then
                    txtExplain12.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping3exp").ToString.Trim
                Else
                    txtExplain12.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping4exp")) Then
                    txtExplain13.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping4exp").ToString.Trim
                Else
                    txtExplain13.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping5exp")) Then
                    txtExplain14.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping5exp").ToString.Trim
                Else
                    txtExplain14.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping6exp")) Then
                    txtExplain15.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping6exp").ToString.Trim
                Else
                    txtExplain15.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping7exp")) Then
                    txtExplain16.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping7exp").ToString.Trim
                Else
                    txtExplain16.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping8exp")) Then
                    txtExplain17.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping8exp").ToString.Trim
                Else
                    txtExplain17.Text = ""
                End If

                ' The four tank explanation columns fill txtExplain18 to txtExplain21, continuing
                ' the same running control sequence.
                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank1expl")) Then
                    txtExplain18.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank1expl").ToString.Trim
                Else
                    txtExplain18.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank2expl")) Then
                    txtExplain19.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank2expl").ToString.Trim
                Else
                    txtExplain19.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank3expl")) Then
                    txtExplain20.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank3expl").ToString.Trim
                Else
                    txtExplain20.Text = ""
                End If

                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank4expl")) Then
                    txtExplain21.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank4expl").ToString.Trim
                Else
                    txtExplain21.Text = ""
                End If

                ' evalveexpl is the last text column and fills txtExplain22, the twenty-second and
                ' final explanation box.
                If Not IsDBNull(objData.Tables("tblHosePipingInspectionData").Rows(0).Item("evalveexpl")) Then
                    txtExplain22.Text = objData.Tables("tblHosePipingInspectionData").Rows(0).Item("evalveexpl").ToString.Trim
                Else
                    txtExplain22.Text = ""
                End If

                ' Each radio group gets index 1 only when its o flag is False and its d flag is
                ' True; every other combination gives index 0. Worked cases: o False and d False
                ' give 0 through the first branch; o True and d True give 0, because the o flag is
                ' checked first; o False and d True give 1. VB And evaluates both sides, so both
                ' columns are always read and compared.
                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose1o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose1d") = False Then
                    radOkDefect01.SelectedIndex = 0
                Else
                    ' Not applies to the whole comparison here, because VB ranks comparison above
                    ' Not. The test is therefore true when the o flag is anything but True, which
                    ' after the first check means the d flag was set.
                    If Not objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose1o") = True Then
                        radOkDefect01.SelectedIndex = 1
                    Else
                        radOkDefect01.SelectedIndex = 0
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose2o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose2d") = False Then
                    radOkDefect02.SelectedIndex = 0
                Else
                    If Not objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose2o") = True Then
                        radOkDefect02.SelectedIndex = 1
                    Else
                        radOkDefect02.SelectedIndex = 0
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose3o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose3d") = False Then
                    radOkDefect03.SelectedIndex = 0
                Else
                    ' This group applies Not straight to the column value instead of comparing it
                    ' with True. For a Boolean column this picks the same branch as the two groups
                    ' above.
                    If Not objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose3o") Then
                        radOkDefect03.SelectedIndex = 1
                    Else
                        radOkDefect03.SelectedIndex = 0
                    End If
                End If

                ' From this group onward the branches are written the other way round, testing for
                ' True first and putting index 1 in the Else. The mapping is the same as for
                ' groups 01 to 03: index 1 only for o False with d True.
                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose4o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose4d") = False Then
                    radOkDefect04.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose4o") = True Then
                        radOkDefect04.SelectedIndex = 0
                    Else
                        radOkDefect04.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose5o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose5d") = False Then
                    radOkDefect05.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose5o") = True Then
                        radOkDefect05.SelectedIndex = 0
                    Else
                        radOkDefect05.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose6o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose6d") = False Then
                    radOkDefect06.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose6o") = True Then
                        radOkDefect06.SelectedIndex = 0
                    Else
                        radOkDefect06.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose7o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose7d") = False Then
                    radOkDefect07.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose7o") = True Then
                        radOkDefect07.SelectedIndex = 0
                    Else
                        radOkDefect07.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose8o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose8d") = False Then
                    radOkDefect08.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose8o") = True Then
                        radOkDefect08.SelectedIndex = 0
                    Else
                        radOkDefect08.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose9o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose9d") = False Then
                    radOkDefect09.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("delhose9o") = True Then
                        radOkDefect09.SelectedIndex = 0
                    Else
                        radOkDefect09.SelectedIndex = 1
                    End If
                End If

                ' The piping flag pairs piping1o/piping1d to piping8o/piping8d drive radOkDefect10
                ' to radOkDefect17, matching the control numbers of the piping explanation boxes.
                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping1o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping1d") = False Then
                    radOkDefect10.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping1o") = True Then
                        radOkDefect10.SelectedIndex = 0
                    Else
                        radOkDefect10.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping2o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping2d") = False Then
                    radOkDefect11.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping2o") = True Then
                        radOkDefect11.SelectedIndex = 0
                    Else
                        radOkDefect11.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping3o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping3d") = False Then
                    radOkDefect12.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping3o") = True Then
                        radOkDefect12.SelectedIndex = 0
                    Else
                        radOkDefect12.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping4o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping4d") = False Then
                    radOkDefect13.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping4o") = True Then
                        radOkDefect13.SelectedIndex = 0
                    Else
                        radOkDefect13.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping5o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping5d") = False Then
                    radOkDefect14.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping5o") = True Then
                        radOkDefect14.SelectedIndex = 0
                    Else
                        radOkDefect14.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping6o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping6d") = False Then
                    radOkDefect15.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping6o") = True Then
                        radOkDefect15.SelectedIndex = 0
                    Else
                        radOkDefect15.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping7o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping7d") = False Then
                    radOkDefect16.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping7o") = True Then
                        radOkDefect16.SelectedIndex = 0
                    Else
                        radOkDefect16.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping8o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping8d") = False Then
                    radOkDefect17.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("piping8o") = True Then
                        radOkDefect17.SelectedIndex = 0
                    Else
                        radOkDefect17.SelectedIndex = 1
                    End If
                End If

                ' The tank flag pairs drive radOkDefect18 to radOkDefect21, following the same
                ' index rule as every other group.
                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank1o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank1d") = False Then
                    radOkDefect18.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank1o") = True Then
                        radOkDefect18.SelectedIndex = 0
                    Else
                        radOkDefect18.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank2o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank2d") = False Then
                    radOkDefect19.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank2o") = True Then
                        radOkDefect19.SelectedIndex = 0
                    Else
                        radOkDefect19.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank3o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank3d") = False Then
                    radOkDefect20.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank3o") = True Then
                        radOkDefect20.SelectedIndex = 0
                    Else
                        radOkDefect20.SelectedIndex = 1
                    End If
                End If

                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank4o") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank4d") = False Then
                    radOkDefect21.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("tank4o") = True Then
                        radOkDefect21.SelectedIndex = 0
                    Else
                        radOkDefect21.SelectedIndex = 1
                    End If
                End If

                ' The evalve pair sets the last group, radOkDefect22. All radio groups are set
                ' after every text box, so an exception in any flag comparison leaves the text
                ' filled in while that group and all later groups are left untouched.
                If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("evalveo") = False And objData.Tables("tblHosePipingInspectionData").Rows(0).Item("evalved") = False Then
                    radOkDefect22.SelectedIndex = 0
                Else
                    If objData.Tables("tblHosePipingInspectionData").Rows(0).Item("evalveo") = True Then
                        radOkDefect22.SelectedIndex = 0
                    Else
                        radOkDefect22.SelectedIndex = 1
                    End If
                End If
            End If
        Catch exp As Exception
            ' The error is shown modally first, and the log entry is written only after the user
            ' closes the message box.
            MessageBox.Show(exp.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The log line joins the exception message, its stack trace and the line number
            ' returned by FindLineNumber, all under a fixed LPHosePiping SystemCheck prefix.
            Me.WriteLog("LPHosePiping SystemCheck: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        Finally
            ' The Nothing check guards Dispose in case objData no longer holds a DataSet when the
            ' Finally runs.
            If Not objData Is Nothing Then
                objData.Dispose()
            End If
            ' Restoring the cursor in Finally means the form never stays in the wait state, even
            ' after the lookup fails or a column conversion throws.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region


End Class
