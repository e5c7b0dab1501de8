Imports System
Imports System.Text
Imports System.Type
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports RenroRia
Imports System.Collections.Generic
Imports DevExpress.XtraReports
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Export
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports System.Windows.Forms.TextBoxBase
Imports System.Configuration.ConfigurationSettings
Imports System.Threading.Thread


Partial Public Class TransmitToOffice
    Inherits _Base

    ''' <summary>
    ''' Builds one comma-delimited send file per table listed in dsSendReceive's tblSendReceive and
    ''' keeps a copy of each in the resend folder, showing progress in the form labels. For each
    ''' listed table, objclsFileTransfer.GetSendReceiveResultData is expected to load the rows into
    ''' a tblSendReceiveResult table in the same DataSet, and those rows are then formatted column
    ''' by column. Every file name is built from the billing date as yymmdd, the table's OutputFile
    ''' code in upper case, and "." plus the driver ID. A ZI file waiting in the PSR folder is then
    ''' copied to the send and resend folders and removed from the PSR folder. Any error outside the
    ''' per-table query aborts the rest of the run and is shown and logged.
    ''' </summary>
    Dim blnRamFlashCheck As Boolean
    Dim sbFileString As StringBuilder

#Region "Transmit Data"

    Private Sub PrepareSendFiles(ByVal strSendReceiveType As String)

        Dim fsoFile As System.IO.StreamWriter
        Dim strResendDir As String
        Dim strPSR As String
        Dim strPSRFile As String
        Dim strCurrentDate As String
        Dim strCurrentYearMonthDay As String
        Dim strSendFileName As String
        Dim strTranSendFileName As String
        Dim strField As String
        Dim strTableName As String

        strPSR = objConfiguration.alnovik_psr
        strResendDir = objConfiguration.alnovik_resend

        ' Suffix for every generated file name: a driver ID of "12" gives ".12".
        strSendFileName = "." & Trim(objConfiguration.DriverID)
        strTranSendFileName = ""
        strCurrentYearMonthDay = ""

        Try

            ' Only this fixed folder is created here, while the copies below go to the configured
            ' alnovik_resend path.
            If System.IO.Directory.Exists("c:\alnovik\resend\") = False Then
                System.IO.Directory.CreateDirectory("c:\alnovik\resend\")
            End If


            ' Builds the yymmdd date prefix. For a billing date of 7 March 2024, Mid("2024", 3, 2)
            ' gives "24", and the month and day branches below add "03" and "07" to make "240307".
            strCurrentYearMonthDay = Trim(strCurrentYearMonthDay) & Mid(Trim(CStr(Year(objConfiguration.BillingDate))), 3, 2)

            ' Month returns an integer, and Trim turns it into text, so a length of 1 means a
            ' single-digit month that needs a leading zero.
            If Len(Trim(Month(objConfiguration.BillingDate))) = 1 Then
                strCurrentYearMonthDay = Trim(strCurrentYearMonthDay) & "0" & Trim(CStr(Month(objConfiguration.BillingDate)))
            Else
                strCurrentYearMonthDay = strCurrentYearMonthDay & Trim(CStr(Month(objConfiguration.BillingDate)))
            End If

            If Len(Trim(DateAndTime.Day(objConfiguration.BillingDate))) = 1 Then
                strCurrentYearMonthDay = Trim(strCurrentYearMonthDay) & "0" & Trim((CStr(DateAndTime.Day(objConfiguration.BillingDate))))
            Else
                strCurrentYearMonthDay = strCurrentYearMonthDay & Trim((CStr(DateAndTime.Day(objConfiguration.BillingDate))))
            End If


            ' DoEvents and Refresh, repeated throughout, let the form repaint its labels during
            ' this long synchronous run.
            Application.DoEvents()
            Refresh()

            lblTransmitMessage.Text = "Processing Send Records..."

            WriteLog(CStr(System.DateTime.Now) & ":  " & "Processing Send Records...")

            'process out tables
            If dsSendReceive.Tables!tblSendReceive.Rows.Count > 0 Then

                ' The two labels act as side-by-side columns, with one text line added to each per
                ' table. The status column only ever shows "Processing....." in this method.
                lblTransmitList.Text = ""
                lblTransmitList1.Text = ""

                lblTransmitList.Text = "File Description" & vbCrLf
                lblTransmitList1.Text = "Record count/status" & vbCrLf


                ' Each tblSendReceive row supplies TableName (the source to query), TableDesc
                ' (display text) and OutputFile (the code used in the file name).
                For intLoop = 0 To dsSendReceive.Tables!tblSendReceive.Rows.Count - 1

                    lblTransmitList.Text = lblTransmitList.Text & Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("TableDesc")) & vbCrLf

                    lblTransmitList1.Text = lblTransmitList1.Text & Trim("Processing.....") & vbCrLf

                    ' The previous table's result is dropped first. Without this, a table whose
                    ' query is skipped or fails would rewrite the prior table's rows under its own
                    ' file name.
                    If dsSendReceive.Tables.Contains("tblSendReceiveResult") Then
                        dsSendReceive.Tables.Remove("tblSendReceiveResult")
                    End If

                    Application.DoEvents()
                    Refresh()

                    strTableName = Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("TableName"))


                    ' Discount and tax tables are only queried when HostType is neither SUMMIT nor
                    ' AGRIS. Otherwise no result table exists, and no file is written for them.
                    If Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("TableName")) = "tblDrvSalesDiscount" Or _
                        Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("TableName")) = "tblDrvSalesTax" Then

                        If UCase(objConfiguration.HostType) <> "SUMMIT" And UCase(objConfiguration.HostType) <> "AGRIS" Then
                            Try

                                ' A False return is turned into an exception so the inner Catch
                                ' below handles it.
                                If objclsFileTransfer.GetSendReceiveResultData(strSendReceiveType, strTableName, objConfiguration.HostType, dsSendReceive, strErrMsg) = False Then
                                    Throw New Exception(strErrMsg)
                                End If

                                If dsSendReceive.Tables("tblSendReceiveResult").Rows.Count = 0 Then
                                End If

                            Catch Exp As Exception
                                ' A failed query is logged and shown, but the loop still continues
                                ' with the next table.
                                WriteLog("Transmit/Receive files: Error Message:" & Exp.Message & "Error Description :" & Exp.StackTrace & " Line No: " & FindLineNumber(Exp))
                                MessageBox.Show("An error has occurred selecting the result data" & Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("TableName")) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End Try
                        End If
                    Else

                        Try

                            If objclsFileTransfer.GetSendReceiveResultData(strSendReceiveType, strTableName, objConfiguration.HostType, dsSendReceive, strErrMsg) = False Then
                                Throw New Exception(strErrMsg)
                            End If

                            If dsSendReceive.Tables("tblSendReceiveResult").Rows.Count = 0 Then
                            End If

                        Catch Exp As Exception
                            WriteLog("Transmit/Receive files: Error Message:" & Exp.Message & "Error Description :" & Exp.StackTrace & " Line No: " & FindLineNumber(Exp))
                            MessageBox.Show("An error has occurred selecting the result data " & Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("TableName")) & ".", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try

                    End If

                    ' A file is written only when a result table exists and has at least one row,
                    ' so an empty result produces no file.
                    If dsSendReceive.Tables.Contains("tblSendReceiveResult") Then
                        If dsSendReceive.Tables!tblSendReceiveResult.Rows.Count > 0 Then

                            ' The path is LocalSendDirectory\ + yymmdd + OutputFile + suffix. For
                            ' example, "C:\Send", "240307", "inv" and ".12" give
                            ' "C:\Send\240307INV.12". An existing file with that name is deleted
                            ' and recreated.
                            If File.Exists(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strCurrentYearMonthDay) & UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("OutputFile"))) & Trim(strSendFileName)) = False Then
                                fsoFile = System.IO.File.CreateText(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strCurrentYearMonthDay) & UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("OutputFile"))) & Trim(strSendFileName))
                                WriteLog(CStr(System.DateTime.Now) & ":  " & "Transmitted File :" & UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("OutputFile"))) & " And " & "Transmitted File Path :" & Trim(objConfiguration.LocalSendDirectory))
                            Else
                                File.Delete(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strCurrentYearMonthDay) & UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("OutputFile"))) & Trim(strSendFileName))

                                fsoFile = System.IO.File.CreateText(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strCurrentYearMonthDay) & UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("OutputFile"))) & Trim(strSendFileName))
                                WriteLog(CStr(System.DateTime.Now) & ":  " & "Transmitted File :" & UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("OutputFile"))) & " And " & "Transmitted File Path :" & Trim(objConfiguration.LocalSendDirectory))
                            End If


                            ' Each result row becomes one line, built in the shared sbFileString.
                            For intRows As Integer = 0 To dsSendReceive.Tables!tblSendReceiveResult.Rows.Count - 1

                                ' The builder is emptied so the previous row's text does not carry
                                ' into this line.
                                If sbFileString.Length <> 0 Then
                                    sbFileString.Remove(0, sbFileString.Length)
                                End If

                                For intColumns As Integer = 0 To dsSendReceive.Tables!tblSendReceiveResult.Columns.Count - 1

                                    ' The column's .NET type name chooses the format. Booleans
                                    ' become T or F, dates and text are quoted, and numbers are
                                    ' written bare.
                                    strField = dsSendReceive.Tables!tblSendReceiveResult.Columns(intColumns).DataType.Name

                                    Select Case strField
                                        Case "Boolean"
                                            ' A null Boolean is written as F, the same as False.
                                            If Not (IsDBNull(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))) Then
                                                If dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns) = True Then
                                                    sbFileString.Append(Trim("T"))
                                                Else
                                                    sbFileString.Append(Trim("F"))
                                                End If
                                            Else
                                                sbFileString.Append(Trim("F"))
                                            End If

                                            Application.DoEvents()
                                            Refresh()

                                        ' Char and String share this branch with DateTime, and the
                                        ' type name is tested again to separate them.
                                        Case "Char", "DateTime", "String"

                                            If dsSendReceive.Tables!tblSendReceiveResult.Columns(intColumns).DataType.Name = "DateTime" Then

                                                If Not (IsDBNull(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))) Then

                                                    strCurrentDate = ""

                                                    ' Dates are written as quoted mm/dd/yyyy with
                                                    ' zero-padded month and day. For example, 5 January
                                                    ' 2023 becomes "01/05/2023", and a null date becomes
                                                    ' an empty quoted field.
                                                    If Len(Trim((Month(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))))) = 1 Then
                                                        strCurrentDate = "0" & Trim(CStr(Month(CDate(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))))) & "/"
                                                    Else
                                                        strCurrentDate = Trim(CStr(Month(CDate(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))))) & "/"
                                                    End If

                                                    If Len(Trim((DateAndTime.Day(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))))) = 1 Then
                                                        strCurrentDate = strCurrentDate & "0" & Trim(CStr(DateAndTime.Day(CDate(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))))) & "/"
                                                    Else
                                                        strCurrentDate = strCurrentDate & Trim(CStr(DateAndTime.Day(CDate(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))))) & "/"
                                                    End If

                                                    strCurrentDate = strCurrentDate & Trim(CStr(Year(CDate(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns)))))

                                                    sbFileString.Append("""" & Trim(strCurrentDate) & """")
                                                Else
                                                    sbFileString.Append("""""")
                                                End If
                                            Else
                                                If Not (IsDBNull(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))) Then
                                                    ' Char and String values are wrapped in double
                                                    ' quotes without trimming, unlike the Case Else
                                                    ' branch, which trims.
                                                    sbFileString.Append(""""c & dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns) & """"c)
                                                Else
                                                    sbFileString.Append("""""")
                                                End If
                                            End If

                                        Case "Decimal", "Double", "Int16", "Int32", "Int64", "Single", "UInt16", "UInt32", "UInt64"
                                            ' A numeric value in the second-to-last column is not
                                            ' written. Instead, the 1-based row number is written,
                                            ' so the third row gets 3.
                                            If intColumns = dsSendReceive.Tables!tblSendReceiveResult.Columns.Count - 2 Then

                                                ' For TBLDRVBILLINGHEADER and TBLDRVTRANSFERS,
                                                ' nothing goes in that column, and the field stays
                                                ' empty between its commas.
                                                If Not (UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("TableName"))) = "TBLDRVBILLINGHEADER") And UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("TableName"))) <> "TBLDRVTRANSFERS" Then
                                                    sbFileString.Append(Trim(CStr(intRows + 1)))
                                                End If
                                            Else
                                                If Not (IsDBNull(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))) Then
                                                    ' Other numbers are written in their trimmed string
                                                    ' form. A null number leaves an empty, unquoted
                                                    ' field.
                                                    sbFileString.Append(Trim(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns)))
                                                Else
                                                    sbFileString.Append("")
                                                End If
                                            End If
                                        ' Any other column type, such as Byte, is written as
                                        ' trimmed, quoted text, with "" for null.
                                        Case Else
                                            If Not (IsDBNull(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns))) Then
                                                sbFileString.Append(""""c & Trim(dsSendReceive.Tables!tblSendReceiveResult.Rows(intRows).Item(intColumns)) & """"c)
                                            Else
                                                sbFileString.Append("""""")
                                            End If
                                            Application.DoEvents()
                                            Refresh()
                                    End Select


                                    ' A comma follows each column except the last, so a row with N
                                    ' columns always has N-1 commas, whatever the values are.
                                    If intColumns < dsSendReceive.Tables!tblSendReceiveResult.Columns.Count - 1 Then
                                        sbFileString.Append(",")
                                    End If

                                    Application.DoEvents()
                                    Refresh()


                                Next

                                fsoFile.WriteLine(sbFileString.ToString())
                                Application.DoEvents()
                                Refresh()

                            Next

                            ' The writer is closed after the last row so that the file is complete
                            ' before it is copied.
                            fsoFile.Close()

                            ' The resend path is strResendDir joined directly to the file name
                            ' with no separator added, so the configured value must end with one.
                            ' An existing resend copy is overwritten.
                            If File.Exists(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strCurrentYearMonthDay) & UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("OutputFile"))) & Trim(strSendFileName)) Then
                                File.Copy(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strCurrentYearMonthDay) & UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("OutputFile"))) & Trim(strSendFileName), Trim(strResendDir) & Trim(strCurrentYearMonthDay) & UCase(Trim(dsSendReceive.Tables!tblSendReceive.Rows(intLoop).Item("OutputFile"))) & Trim(strSendFileName), True)
                            End If
                        End If
                    End If

                Next

                ' When blnRamFlashCheck is False, a line for the invoice and delivery document
                ' report is added to the two labels. No trailing line break is added.
                If blnRamFlashCheck = False Then

                    lblTransmitList.Text = lblTransmitList.Text & "Invoice and Delivery Document Report"
                    lblTransmitList1.Text = lblTransmitList1.Text & Trim("Processing.....")
                End If
            End If


            ' The ZI file for the billing date is copied from the PSR folder into both the resend
            ' folder and the local send folder, and both copies overwrite existing files.
            If File.Exists(Trim(strPSR) & "\" & Trim(strCurrentYearMonthDay) & "ZI" & Trim(strSendFileName)) Then

                File.Copy(Trim(strPSR) & Trim(strCurrentYearMonthDay) & "ZI" & Trim(strSendFileName), Trim(strResendDir) & Trim(strCurrentYearMonthDay) & "ZI" & Trim(strSendFileName), True)
                strPSRFile = Trim(strPSR) & Trim(strCurrentYearMonthDay) & "ZI" & Trim(strSendFileName)
                File.Copy(strPSRFile, Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strCurrentYearMonthDay) & "ZI" & Trim(strSendFileName), True)

                Application.DoEvents()
                Refresh()
            End If

            ' The ZI source is deleted from the PSR folder, so it is handed over only once.
            If File.Exists(Trim(strPSR) & Trim(strCurrentYearMonthDay) & "ZI" & Trim(strSendFileName)) Then
                File.Delete(Trim(strPSR) & Trim(strCurrentYearMonthDay) & "ZI" & Trim(strSendFileName))
            End If


            ' The count is the number of listed tables, including any that produced no file.
            lblTransmitMessage.Text = "Processed " & Trim(CStr(dsSendReceive.Tables!tblSendReceive.Rows.Count)) & " Tables....." & vbCrLf

            ' The configuration settings are reloaded into dsSendReceive after all files have been
            ' written.
            objclsFileTransfer.GetConfigSettings(dsSendReceive, strErrMsg)

            Application.DoEvents()
            Refresh()


        Catch Exp As Exception
            ' Reached by any exception not caught per table, such as a file I/O failure. The
            ' tables that remain in the loop are not processed.
            MessageBox.Show(Exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Transmit/Receive files: Error Message:" & Exp.Message & "Error Description :" & Exp.StackTrace & " Line No: " & FindLineNumber(Exp))
        End Try



    End Sub


#End Region

End Class
