' Fills the change-ticket control's setup, prepaid-fuel, price-level and terms fields from
' configuration data fetched through the shared objConfiguration object. Most routines follow one
' pattern: a Get... call fills a new DataSet by reference, then the rows of a named table are
' walked and each row's trimmed value goes to a fixed control chosen only by the row's position,
' so the order of rows from the data layer decides which field receives which value. A False
' return from any fetch becomes an exception carrying strErrmsg, which is shown in a message box
' and logged. The DataSet is disposed and the cursor reset in Finally on every path. Closing the
' form hands control back to objConfiguration through LaptopConfiguration.
Option Explicit On

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Imports EnergyTrac_BAL
Imports System.Data
Imports Energy_Trac.ChangeTicket

Partial Public Class ChangeTicketControl  ' This part of partial class is to bind the data in various tab pages
    Inherits _Base

#Region "Bind Load Parameters"

    ''' <summary>
    ''' Rows map by index to cboPage3_01 through txtPage3_12, and every row at index 11 or above
    ''' falls into the final Else. With 14 rows, for example, rows 11, 12 and 13 each overwrite
    ''' txtPage3_12 in turn, so the last non-empty one is what stays visible.
    ''' </summary>
    Private Sub BindData_3()
        'This method binds the page 3 values
        Dim dsConfig As New DataSet
        Try
            ' The fetch reports failure by returning False and placing its message in the shared
            ' strErrmsg; throwing here sends that message through the same Catch as any other
            ' error, so the table is never read after a failed fetch.
            If Not (objConfiguration.GetLaptopSetupPageThree(dsConfig, strErrmsg)) Then
                Throw New Exception(strErrmsg)
            End If
            ' The table is looked up by name; if the fetch succeeded but did not add
            ' "tblConfigPage", Tables returns Nothing and reading Rows raises an exception that
            ' the Catch below reports.
            If dsConfig.Tables("tblConfigPage").Rows.Count > 0 Then
                For intCount As Integer = 0 To dsConfig.Tables("tblConfigPage").Rows.Count - 1
                    ' DBNull and empty values are skipped, which leaves that control's current
                    ' text untouched, but the row still uses up its index, so later rows keep
                    ' their positions instead of shifting up into the skipped field.
                    If Not IsDBNull(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue")) Then
                        If dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue") <> "" Then
                            If intCount = 0 Then
                                ' Trim removes surrounding spaces, so a stored value of "  ABC  "
                                ' appears in the combo as "ABC".
                                cboPage3_01.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 1 Then
                                txtPage3_02.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 2 Then
                                txtPage3_03.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 3 Then
                                txtPage3_04.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 4 Then
                                cboPage3_05.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 5 Then
                                cboPage3_06.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 6 Then
                                cboPage3_07.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 7 Then
                                txtPage3_08.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 8 Then
                                cboPage3_09.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 9 Then
                                txtPage3_10.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 10 Then
                                cboPage3_11.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            Else
                                txtPage3_12.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            End If
                        End If
                    End If
                Next
            End If
        Catch exp As Exception
            ' The error is reported to the user and logged with its stack trace and the line
            ' number found by FindLineNumber, then the method returns normally; controls filled
            ' before the failure keep their new values, and the caller carries on.
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Write to the error log
            WriteLog("Change Ticket Control: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        Finally
            ' Finally runs on success and on every failure, so the DataSet is released even when
            ' the fetch or a row assignment throws.
            If Not dsConfig Is Nothing Then
                dsConfig.Dispose()
            End If
            ' This method never sets the cursor itself, so resetting it here ends any wait cursor
            ' a caller set before starting the bind.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Six rows map by index to cboPage5_01 through cboPage5_06; unlike page 3 there is no Else
    ''' branch, so any row at index 6 or above is read but assigned nowhere.
    ''' </summary>
    Private Sub BindData_5()
        'This method binds the page 5 values
        Dim dsConfig As New DataSet
        Try
            ' Same contract as the page 3 fetch: a False return carries its reason in strErrmsg
            ' and is raised so the Catch reports it.
            If Not (objConfiguration.GetLaptopSetupPageFive(dsConfig, strErrmsg)) Then
                Throw New Exception(strErrmsg)
            End If
            If dsConfig.Tables("tblConfigPage").Rows.Count > 0 Then
                For intCount As Integer = 0 To dsConfig.Tables("tblConfigPage").Rows.Count - 1
                    ' A DBNull or empty row leaves its combo unchanged but still holds its slot,
                    ' so row 3 always targets cboPage5_04 whatever rows 0 to 2 contained.
                    If Not IsDBNull(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue")) Then
                        If dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue") <> "" Then
                            If intCount = 0 Then
                                cboPage5_01.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 1 Then
                                cboPage5_02.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 2 Then
                                cboPage5_03.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 3 Then
                                cboPage5_04.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 4 Then
                                cboPage5_05.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 5 Then
                                cboPage5_06.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            End If
                        End If
                    End If
                Next
            End If
        Catch exp As Exception
            ' Reported and logged as in the other bind routines; the method then returns without
            ' rethrowing.
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Write to the error log
            WriteLog("Change Ticket Control: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        Finally
            If Not dsConfig Is Nothing Then
                dsConfig.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Loads up to five prepaid-fuel values into txtPrepaidFuel1 through txtPrepaidFuel5 by row
    ''' position; rows at index 5 and above are ignored.
    ''' </summary>
    Private Sub BindData_PPDTax()
        'This method binds the PPDTax values

        Dim dsConfig1 As DataSet
        Dim strdisplay As String = ""
        dsConfig1 = New DataSet
        Try
            strdisplay = "Y"
            ' The display-code call must succeed before any items are fetched; if it returns
            ' False, the exception skips the item load entirely and no text box is changed.
            If Not (objConfiguration.GetPrepaidFuelDisplayCode(strdisplay, strErrmsg)) Then
                Throw New Exception(strErrmsg)
            End If
            If Not (objConfiguration.GetPrepaidFuelItems(dsConfig1, strErrmsg)) Then
                Throw New Exception(strErrmsg)
            End If
            ' Same table name as the page routines, so the item fetch is expected to return its
            ' rows under "tblConfigPage" with a "chrParamValue" column.
            If dsConfig1.Tables("tblConfigPage").Rows.Count > 0 Then
                For intCount As Integer = 0 To dsConfig1.Tables("tblConfigPage").Rows.Count - 1
                    If Not IsDBNull(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue")) Then
                        If dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue") <> "" Then
                            If intCount = 0 Then
                                txtPrepaidFuel1.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 1 Then
                                txtPrepaidFuel2.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 2 Then
                                txtPrepaidFuel3.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 3 Then
                                txtPrepaidFuel4.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 4 Then
                                txtPrepaidFuel5.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            End If

                        End If
                    End If
                Next
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Write to the error log
            WriteLog("Change Ticket Control: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        Finally
            ' The DataSet is released here whichever path ended the Try.
            If Not dsConfig1 Is Nothing Then
                dsConfig1.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Loads up to six price-level values into txtPriceLevel1 through txtPriceLevel6 by row
    ''' position; rows at index 6 and above are ignored.
    ''' </summary>
    Private Sub BindData_PriceLevel()
        Dim dsConfig1 As DataSet
        Dim strdisplay As String = ""
        dsConfig1 = New DataSet
        Try
            ' As with prepaid fuel, a failed display-code fetch stops the method before the price
            ' levels are read.
            If Not (objConfiguration.GetPriceLevelDisplayCode(strdisplay, strErrmsg)) Then
                Throw New Exception(strErrmsg)
            End If
            If Not (objConfiguration.GetPriceLevel(dsConfig1, strErrmsg)) Then
                Throw New Exception(strErrmsg)
            End If
            If dsConfig1.Tables("tblConfigPage").Rows.Count > 0 Then
                For intCount As Integer = 0 To dsConfig1.Tables("tblConfigPage").Rows.Count - 1
                    ' Null or empty entries leave that price-level box as it was while keeping the
                    ' later rows on their own boxes.
                    If Not IsDBNull(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue")) Then
                        If dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue") <> "" Then
                            If intCount = 0 Then
                                txtPriceLevel1.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 1 Then
                                txtPriceLevel2.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 2 Then
                                txtPriceLevel3.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 3 Then
                                txtPriceLevel4.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 4 Then
                                txtPriceLevel5.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 5 Then
                                txtPriceLevel6.Text = Trim(dsConfig1.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            End If

                        End If
                    End If
                Next
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Write to the error log
            WriteLog("Change Ticket Control: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        Finally
            If Not dsConfig1 Is Nothing Then
                dsConfig1.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Loads the terms messages: the label takes the first row's description, while every row
    ''' writes into the single MemoEdit1, so only the last row's value and ID remain once the loop
    ''' finishes.
    ''' </summary>
    Private Sub bindata_Terms()
        Dim intCount As Integer
        Dim dsTermsMsg As New DataSet
        Dim strdisplay As String = ""
        Try
            strdisplay = "Y"
            ' The terms display-code fetch gates the message load the same way the display-code
            ' calls gate the fuel and price-level loads.
            If Not (objConfiguration.GetTermsDisplayCode(strdisplay, strErrmsg)) Then
                Throw New Exception(strErrmsg)
            End If

            If Not (objConfiguration.GetLaptopTermsMessage(dsTermsMsg, strErrmsg)) Then
                Throw New Exception(strErrmsg)
            End If
            ' This table is named "tblTermsMessage" and uses vchrParamValue, chrParamDesc and
            ' chrID columns rather than the chrParamValue column read by the other routines.
            If dsTermsMsg.Tables("tblTermsMessage").Rows.Count > 0 Then
                ' intCount is still at its default of 0 here, because the loop below has not run
                ' yet, so the label always shows the description of the first row.
                lblTerms.Text = dsTermsMsg.Tables("tblTermsMessage").Rows(intCount).Item("chrParamDesc")
                ' Each pass overwrites MemoEdit1. For rows with values "A", "" and "C" the memo
                ' ends as "C"; if the last value were empty or DBNull it would end blank, even
                ' though earlier rows had text.
                For intCount = 0 To dsTermsMsg.Tables("tblTermsMessage").Rows.Count - 1
                    If Not IsDBNull(dsTermsMsg.Tables("tblTermsMessage").Rows(intCount).Item("vchrParamValue")) Then
                        If dsTermsMsg.Tables("tblTermsMessage").Rows(intCount).Item("vchrParamValue") <> "" Then
                            ' Only a non-empty value is trimmed and shown; both the empty and the
                            ' DBNull branches below clear the memo explicitly, so text left by a
                            ' previous row never carries over.
                            MemoEdit1.Text = Trim(dsTermsMsg.Tables("tblTermsMessage").Rows(intCount).Item("vchrParamValue"))
                        Else
                            MemoEdit1.Text = ""
                        End If
                    Else
                        MemoEdit1.Text = ""
                    End If
                    ' The memo's Name is rebuilt from each row's trimmed chrID, for example " 7 "
                    ' becomes "txt7", and like the text it ends up reflecting the last row.
                    MemoEdit1.Name = "txt" & Trim(dsTermsMsg.Tables("tblTermsMessage").Rows(intCount).Item("chrID"))

                Next
            Else
                ' An empty terms table is treated as an error rather than left blank, so the user
                ' sees this message through the same Catch and it is also written to the log.
                Throw New Exception("No messages were found. Please contact the admin for an update.")
            End If
        Catch exp As Exception

            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Write to the error log
            WriteLog("Change Ticket Control: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))

        Finally

            ' Disposed on every path, including the empty-table exception above.
            If Not dsTermsMsg Is Nothing Then
                dsTermsMsg.Dispose()
            End If

            Me.Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' Eleven rows map by index onto page 4; indexes 1 and 10 go to text boxes and the rest to
    ''' combos, and rows at index 11 or above are ignored because there is no Else.
    ''' </summary>
    Private Sub BindData_4()
        Dim dsConfig As New DataSet
        Try
            ' A False return from the page 4 fetch is raised with its strErrmsg text before any
            ' control is touched.
            If Not (objConfiguration.GetLaptopSetupPageFour(dsConfig, strErrmsg)) Then
                Throw New Exception(strErrmsg)
            End If
            If dsConfig.Tables("tblConfigPage").Rows.Count > 0 Then
                For intCount As Integer = 0 To dsConfig.Tables("tblConfigPage").Rows.Count - 1
                    ' Skipped null or empty rows keep their index, so the mix of combos and text
                    ' boxes stays lined up with the row order.
                    If Not IsDBNull(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue")) Then
                        If dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue") <> "" Then
                            If intCount = 0 Then
                                cboPage4_01.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 1 Then
                                txtPage4_02.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 2 Then
                                cboPage4_03.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 3 Then
                                cboPage4_04.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 4 Then
                                cboPage4_05.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 5 Then
                                cboPage4_06.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 6 Then
                                cboPage4_07.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 7 Then
                                cboPage4_08.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 8 Then
                                cboPage4_09.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 9 Then
                                cboPage4_10.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 10 Then
                                txtPage4_11.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            End If
                        End If
                    End If
                Next
            End If
        Catch exp As Exception
            ' Reported and logged, then the method returns normally with whatever fields were
            ' already filled.
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Write to the error log
            WriteLog("Change Ticket Control: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        Finally
            If Not dsConfig Is Nothing Then
                dsConfig.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Seven rows map by index to cboPage6_01 through cboPage6_07; rows at index 7 and above are
    ''' read but assigned nowhere.
    ''' </summary>
    Private Sub BindData_6()
        'This method binds the page 6 values
        Dim dsConfig As New DataSet
        Try
            ' Same fetch contract as the other pages: a False return is raised with its strErrmsg
            ' text.
            If Not (objConfiguration.GetLaptopSetupPageSix(dsConfig, strErrmsg)) Then
                Throw New Exception(strErrmsg)
            End If

            If dsConfig.Tables("tblConfigPage").Rows.Count > 0 Then
                For intCount As Integer = 0 To dsConfig.Tables("tblConfigPage").Rows.Count - 1
                    ' A null or empty row leaves its combo unchanged and does not shift the later
                    ' rows.
                    If Not IsDBNull(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue")) Then
                        If dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue") <> "" Then
                            If intCount = 0 Then
                                cboPage6_01.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 1 Then
                                cboPage6_02.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 2 Then
                                cboPage6_03.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 3 Then
                                cboPage6_04.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 4 Then
                                cboPage6_05.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 5 Then
                                cboPage6_06.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            ElseIf intCount = 6 Then
                                cboPage6_07.Text = Trim(dsConfig.Tables("tblConfigPage").Rows(intCount).Item("chrParamValue"))
                            End If
                        End If
                    End If
                Next
            End If

        Catch exp As Exception
            ' The message box and log entry follow the same format as the other bind routines.
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Write to the error log
            WriteLog("Change Ticket Control: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        Finally
            If Not dsConfig Is Nothing Then
                dsConfig.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' On closing, control passes to LaptopConfiguration on the shared objConfiguration. It is
    ''' called outside any Try block, so unlike the bind routines an exception it raises is not
    ''' caught or logged here.
    ''' </summary>
    Private Sub ChangeTicketControl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        objConfiguration.LaptopConfiguration()
    End Sub

#End Region
End Class
