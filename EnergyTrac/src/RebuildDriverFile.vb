' Rebuilds the driver export files for a single billing date that the user enters when the form is
' shown. RebuildDriverFiles prompts for and checks the date. GetSendReceiveData then loads the
' list of tables to export into dsSendReceive. PrepareSendFiles pulls each table's rows for that
' date and writes them as comma-separated lines to a dated file in the local send directory,
' copying each finished file to the resend location. The form labels report progress row by row.
' Errors are shown to the user and appended to a daily log file through WriteLog, OpenFile,
' CloseFile and FindLineNumber.
Imports System
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils ';/////// Call to allow highlighting of text in textboxes
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports RenroRia

''' <summary>
''' Form that runs one rebuild when it is shown and logs its own errors. The connection, command,
''' adapter and reprint members are only disposed in this class. Export work goes through
''' dsSendReceive, objFileTransfer and the inherited objConfiguration.
''' </summary>
Public Class RebuildDriverFile
    Inherits _Base

    ''' <summary>
    ''' Shared across all instances of the form, so concurrent WriteLog calls from two open forms
    ''' would reuse the same stream fields; WriteLog reassigns them on every call through OpenFile.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    Public Shared streamWriter As System.IO.StreamWriter
    Dim objConn As New SqlClient.SqlConnection
    Dim objCommand As New SqlClient.SqlCommand
    Dim objDA As New SqlClient.SqlDataAdapter
    Dim dsReprint As New DataSet
    Private pnlHeader As System.Windows.Forms.Panel
    Private pnlShortcut As System.Windows.Forms.Panel
    Private pnlControls As System.Windows.Forms.Panel
    ''' <summary>
    ''' Class-level loop counter used by both RebuildDriverFiles and PrepareSendFiles. Sharing works
    ''' only because RebuildDriverFiles finishes its own loop before it calls PrepareSendFiles.
    ''' </summary>
    Private intLoop As Integer
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend gbMain As System.Windows.Forms.GroupBox
    Dim frmSender As System.Windows.Forms.Form
    Dim strHour As String
    Dim strMin As String
    Dim strReprintType As String
    Dim strAppPath As String
    ''' <summary>
    ''' Holds the tblSendReceive export list (read for TableName, OutputFile and TableDesc) and, one
    ''' table at a time, the tblSendReceiveResult rows fetched for the current entry.
    ''' </summary>
    Dim dsSendReceive As New DataSet
    Dim strHostType As String = ""
    Dim objFileTransfer As New clsFileTransfer
    ''' <summary>
    ''' Filled with a message by the objFileTransfer and objConfiguration calls when they return
    ''' False; the callers turn it into an exception so it reaches the message box and log.
    ''' </summary>
    Dim strErrMsg As String = ""
    Dim strMonth As String

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Disposes the form's data and transfer objects when the form closes. A failure here is only
    ''' logged, so closing always goes ahead.
    ''' </summary>
    Private Sub RebuildDriverFile_FormClosing(ByVal Sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '/// Release all resources when closing form
        Try
            If objConn IsNot Nothing Then
                objConn.Dispose()
            End If
            If objCommand IsNot Nothing Then
                objCommand.Dispose()
            End If
            If objDA IsNot Nothing Then
                objDA.Dispose()
            End If
            If dsReprint IsNot Nothing Then
                dsReprint.Dispose()
            End If
            If dsSendReceive IsNot Nothing Then
                dsSendReceive.Dispose()
            End If
            If objFileTransfer IsNot Nothing Then
                objFileTransfer.Dispose()
            End If
        Catch ex As Exception
            WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Maps Escape to Close and F1 to Help by clicking the bar buttons. This only happens when
    ''' shortcut keys are enabled, which matches the caption prefixes added in the Load handler.
    ''' </summary>
    Private Sub RebuildDriverFile_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        '/// user defined keys
        Try
            If objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.Escape Then '/// Close window
                    btnClose.PerformClick()
                End If
                If e.KeyCode = Keys.F1 Then    '/// Help
                    btnHelp.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Prepares captions and clears the progress labels before Shown starts the rebuild.
    ''' </summary>
    Private Sub RebuildDriverFile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If objConfiguration.ShowShortCutKey = True Then
                btnClose.Caption = "Esc - " & btnClose.Caption
                btnHelp.Caption = "F1 - " & btnHelp.Caption
            End If
            ' Cleared so the header and status lines that PrepareSendFiles appends start from an
            ' empty label.
            lblRebuildList.Text = ""
            lblStatus.Text = ""
            lblRebuildMessage.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Writes one export file per listed table for strBillingDate. Every file name starts with the
    ''' date code built here and ends with "." plus the configured driver ID. It expects
    ''' GetSendReceiveData to have filled tblSendReceive already.
    ''' </summary>
    Private Sub PrepareSendFiles(ByVal strSendReceiveType As String, ByVal strBillingDate As String)
        '/// This routine will prepare the sales information to be sent to the driver files
        Dim intX As Integer
        Dim intY As Integer
        Dim strEncrypt As String
        ' Source location for the ZI file that is moved into the send and resend locations after
        ' all tables are written.
        Dim strIOPAddress As String = objConfiguration.alnovik_psr
        ' Joined to file names without a separator, so the configured value must already end with
        ' one for the copies to land inside that folder.
        Dim strResendFileLocation As String = objConfiguration.alnovik_resend
        ' Appended as the file extension; a driver ID of 12 makes every file end in ".12".
        Dim strDriverID As String = "." & Trim(objConfiguration.DriverID)
        Dim strMDF As String = ""
        Dim strNDF As String = ""
        Dim strResult As String = ""
        Dim strFileData As New System.Text.StringBuilder
        Dim strPullMonth As String
        Dim dtmPullDate As Date
        Dim strFind As String
        Dim swDriverFile As StreamWriter

        Try
            ' Builds the date code as two-digit year, then month and day each zero-padded to two
            ' digits. A year ending in 24 with month 3 and day 7 gives "240307".
            strNDF = Trim(strNDF) & Mid(Trim(Year(strBillingDate)), 3, 2)

            If Len(Trim(Month(strBillingDate))) = 1 Then
                strNDF = Trim(strNDF) & "0" & Trim(Month(strBillingDate))
            Else
                strNDF = strNDF & Trim(Month(strBillingDate))
            End If
            If Len(Trim(DateAndTime.Day(strBillingDate))) = 1 Then
                strNDF = Trim(strNDF) & "0" & Trim(DateAndTime.Day(strBillingDate))
            Else
                strNDF = strNDF & Trim(DateAndTime.Day(strBillingDate))
            End If
            strHostType = objConfiguration.HostType
            ' With no listed tables, no files are written and the code goes straight to the ZI
            ' file step.
            If dsSendReceive.Tables("tblSendReceive").Rows.Count > 0 Then
                lblRebuildList.Text = "File Description                                         Status"
                lblStatus.Text = "Status"
                For intLoop = 0 To dsSendReceive.Tables("tblSendReceive").Rows.Count - 1
                    ' Drops the previous table's result so a failed or skipped fetch below cannot
                    ' cause the earlier table's rows to be written under this table's file name.
                    If dsSendReceive.Tables.Contains("tblSendReceiveResult") = True Then
                        dsSendReceive.Tables.Remove("tblSendReceiveResult")
                    End If
                    strFind = Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableName"))
                    ' The string date is converted implicitly to a Date for the data call.
                    dtmPullDate = strBillingDate
                    ' For the discount and tax tables, the fetch is skipped when the host type is
                    ' either of the two named here. No result table then exists, so no file is
                    ' written, yet the row is still reported as Finished.
                    If Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableName")) = "tblDrvSalesDiscount" Or Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableName")) = "tblDrvSalesTax" Then
                        If UCase(objConfiguration.HostType) <> "SUMMIT" And UCase(objConfiguration.HostType) <> "AGRIS" Then
                            Try
                                ' Afterwards the code looks for tblSendReceiveResult in
                                ' dsSendReceive, so a successful call is expected to add that
                                ' table there.
                                If objConfiguration.GetRebuildData(strSendReceiveType, strFind, strHostType, dtmPullDate, dsSendReceive, strErrMsg) = False Then
                                    Throw New Exception(strErrMsg)
                                End If
                            Catch ex As Exception
                                ' A failed fetch is reported but does not stop the loop; the
                                ' remaining tables are still processed.
                                MessageBox.Show("An error has occurred selecting the result data from " & Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableName")) & ". " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                            End Try
                        End If
                    Else
                        Try
                            If objConfiguration.GetRebuildData(strSendReceiveType, strFind, strHostType, dtmPullDate, dsSendReceive, strErrMsg) = False Then
                                Throw New Exception(strErrMsg)
                            End If
                        Catch ex As Exception
                            MessageBox.Show("An error has occurred selecting the result data from " & Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableName")) & ". " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                        End Try
                    End If
                    If dsSendReceive.Tables.Contains("tblSendReceiveResult") = True Then
                        ' An empty result writes nothing, so any file left over from an earlier
                        ' run for this table and date stays in place.
                        If dsSendReceive.Tables("tblSendReceiveResult").Rows.Count > 0 Then
                            '/// if file is not there, create the file
                            If File.Exists(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strNDF) & UCase(Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("OutputFile"))) & Trim(strDriverID)) = False Then
                                ' Path is LocalSendDirectory, a backslash, the date code, the
                                ' upper-cased OutputFile and the driver ID. For example,
                                ' OutputFile "ab" gives "240307AB.12".
                                swDriverFile = File.CreateText(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strNDF) & UCase(Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("OutputFile"))) & Trim(strDriverID))
                            Else
                                ' An existing file is deleted and recreated, so the rebuild
                                ' replaces its content instead of appending, as the overwrite
                                ' warning shown before the run says.
                                File.Delete(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strNDF) & UCase(Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("OutputFile"))) & Trim(strDriverID))
                                swDriverFile = File.CreateText(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strNDF) & UCase(Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("OutputFile"))) & Trim(strDriverID))
                            End If

                            '/// loop through each row of data and add it to the riga/driver file
                            For intX = 0 To dsSendReceive.Tables("tblSendReceiveResult").Rows.Count - 1
                                '/// loop through each column for the current row
                                If strFileData.Length <> 0 Then
                                    ' The builder is reused for every row, so it is emptied before
                                    ' the next line is assembled.
                                    strFileData.Remove(0, strFileData.Length)
                                End If
                                For intY = 0 To dsSendReceive.Tables("tblSendReceiveResult").Columns.Count - 1
                                    '/// if the type is date, format it correcly
                                    Select Case dsSendReceive.Tables("tblSendReceiveResult").Columns.Item(intY).DataType.Name
                                        ' Booleans become T or F, and a null counts as F.
                                        Case "Boolean"
                                            If IsDBNull(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY)) = False Then
                                                If dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY) = True Then
                                                    strFileData.Append(Trim("T"))
                                                Else
                                                    strFileData.Append(Trim("F"))
                                                End If
                                            Else
                                                strFileData.Append(Trim("F"))
                                            End If
                                        Case "Char", "DateTime", "String"
                                            ' Dates are written quoted as MM/DD/YYYY with
                                            ' zero-padded month and day. A null date becomes an
                                            ' empty quoted field.
                                            If dsSendReceive.Tables("tblSendReceiveResult").Columns.Item(intY).DataType.Name = "DateTime" Then
                                                If IsDBNull(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY)) = False Then
                                                    strPullMonth = ""
                                                    If Len(Trim(Month(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY)))) = 1 Then
                                                        strPullMonth = "0" & Trim(Month(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY))) & "/"
                                                    Else
                                                        strPullMonth = Trim(Month(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY))) & "/"
                                                    End If
                                                    If Len(Trim(DateAndTime.Day(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY)))) = 1 Then
                                                        strPullMonth = strPullMonth & "0" & Trim(DateAndTime.Day(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY))) & "/"
                                                    Else
                                                        strPullMonth = strPullMonth & Trim(DateAndTime.Day(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY))) & "/"
                                                    End If
                                                    strPullMonth = strPullMonth & Trim(Year(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY)))

                                                    strFileData.Append("""" & Trim(strPullMonth) & """")
                                                Else
                                                    strFileData.Append("""""")
                                                End If
                                            Else
                                                If IsDBNull(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY)) = False Then
                                                    ' Commas are removed so a value cannot add an extra
                                                    ' field to the comma-separated line. Doubled single
                                                    ' quotes are collapsed to one.
                                                    strResult = Replace(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY), ",", "", , , CompareMethod.Text)
                                                    strResult = Replace(strResult, "''", "'", , , CompareMethod.Text)
                                                    If Not strResult Is Nothing = True Then
                                                        ' A value that is blank after trimming is written as
                                                        ' an empty quoted field, the same as a null.
                                                        If strResult.Trim = "" Then
                                                            strFileData.Append("""""")
                                                        Else
                                                            strFileData.Append("""" & strResult.Trim & """")
                                                        End If
                                                    Else
                                                        strFileData.Append("""""")
                                                    End If
                                                Else
                                                    strFileData.Append("""""")
                                                End If
                                            End If
                                        Case "Decimal", "Double", "Int16", "Int32", "Int64", "Single", "UInt16", "UInt32", "UInt64"
                                            ' The second-to-last column is not read from the data.
                                            ' It is filled with the 1-based row number, so the
                                            ' third row gets 3. For the billing header and
                                            ' transfers tables, nothing is written there, leaving
                                            ' an empty field between the commas.
                                            If intY = dsSendReceive.Tables("tblSendReceiveResult").Columns.Count - 2 Then
                                                If Not UCase(Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableName"))) = "TBLDRVBILLINGHEADER" And Not UCase(Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableName"))) = "TBLDRVTRANSFERS" Then
                                                    strFileData.Append(Trim(intX + 1))
                                                End If
                                            Else
                                                ' Other numeric columns are written unquoted, and a
                                                ' null leaves the field empty.
                                                If IsDBNull(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY)) = False Then
                                                    strFileData.Append(Trim(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY)))
                                                Else
                                                    strFileData.Append("")
                                                End If
                                            End If
                                        Case Else
                                            ' Any other column type is written quoted without the
                                            ' comma removal applied to strings.
                                            If IsDBNull(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY)) = False Then
                                                strFileData.Append("""" & Trim(dsSendReceive.Tables("tblSendReceiveResult").Rows(intX).Item(intY)) & """")
                                            Else
                                                strFileData.Append("""""")
                                            End If
                                    End Select

                                    '/// see if the next column is the last...if not, add a comma
                                    If intY < dsSendReceive.Tables("tblSendReceiveResult").Columns.Count - 1 Then
                                        strFileData.Append(",")
                                    End If
                                Next

                                '/// write the result data to the file
                                swDriverFile.WriteLine(strFileData.ToString)
                            Next

                            '/// close the file
                            swDriverFile.Close()
                            If File.Exists(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strNDF) & UCase(Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("OutputFile"))) & Trim(strDriverID)) = True Then
                                ' The finished file is copied to the resend location, overwriting
                                ' any copy already there.
                                File.Copy(Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strNDF) & UCase(Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("OutputFile"))) & Trim(strDriverID), Trim(strResendFileLocation) & Trim(strNDF) & UCase(Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("OutputFile"))) & Trim(strDriverID), True)
                            End If
                        End If
                    End If
                    ' The description is padded with spaces to 57 characters so each "Finished"
                    ' lines up under the Status heading set above.
                    lblRebuildList.Text &= ControlChars.CrLf & Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableDesc").ToString.Trim) & Space(57 - Len(Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableDesc")))) & "Finished"
                    lblStatus.Text &= ControlChars.CrLf & "Finished"
                Next
            End If

            ' When the ZI file for this date and driver is present, it is copied, with overwrite,
            ' to both the resend location and the local send directory, and then deleted from its
            ' source below.
            If File.Exists(Trim(strIOPAddress) & "\" & Trim(strNDF) & "ZI" & Trim(strDriverID)) = True Then
                File.Copy(Trim(strIOPAddress) & Trim(strNDF) & "ZI" & Trim(strDriverID), Trim(strResendFileLocation) & Trim(strNDF) & "ZI" & Trim(strDriverID), True)
                strEncrypt = (Trim(strIOPAddress) & Trim(strNDF) & "ZI" & Trim(strDriverID))
                File.Copy(strEncrypt, Trim(objConfiguration.LocalSendDirectory) & "\" & Trim(strNDF) & "ZI" & Trim(strDriverID), True)
            End If
            If File.Exists(Trim(strIOPAddress) & Trim(strNDF) & "ZI" & Trim(strDriverID)) = True Then
                File.Delete(Trim(strIOPAddress) & Trim(strNDF) & "ZI" & Trim(strDriverID))
            End If

            '/// update the user on the progress
            lblRebuildMessage.Text = "Processed " & Trim(dsSendReceive.Tables("tblSendReceive").Rows.Count) & " Tables....."
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Loads the list of tables to export for the given type into tblSendReceive inside
    ''' dsSendReceive.
    ''' </summary>
    Private Sub GetSendReceiveData(ByVal strSendReceiveType As String)
        '/// This routine will get all information that needs to be sent to the Driver Files

        If dsSendReceive.Tables.Contains("tblSendReceive") = True Then
            ' Existing rows are cleared so a repeated load does not add to the list from an
            ' earlier run.
            dsSendReceive.Tables("tblSendReceive").Rows.Clear()
        End If
        strHostType = objConfiguration.HostType

        Try
            '/// if the need is for sending, load the inventory information
            If objFileTransfer.GetSendReceiveData(strSendReceiveType, strHostType, dsSendReceive, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If

        Catch ex As Exception
            MessageBox.Show("An error has occurred selecting the send/receive data. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Drives one rebuild: asks for a date until it is valid or the user cancels, confirms the
    ''' overwrite, loads the table list and hands the date to PrepareSendFiles.
    ''' </summary>
    Public Sub RebuildDriverFiles()
        ' Despite its prefix this is a string that holds the date text entered in the prompt.
        Dim dtmBillingDate As String
        Dim dtmPullDate As Date
        Dim intNumFiles As Integer = 1

        Try
            strReprintType = "Driver Files"

            '/// loop until the user enters a valid date or presses cancel
            Do While True
                ' PayType is True only while the date prompt is open. The prompt receives
                ' dtmBillingDate, and the checks below read it afterwards, so the prompt is relied
                ' on to fill it.
                objConfiguration.PayType = True
                MessageBox.Show("Enter the date you want to rebuild as MM/DD/YYYY.", "Information", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, True, dtmBillingDate, DevExpress.Utils.FormatType.Numeric, "n0", "")
                objConfiguration.PayType = False
                If dtmBillingDate Is Nothing = False And Trim(dtmBillingDate) <> "" And IsDate(dtmBillingDate) = True Then
                    ' Accepted years run from 1990 through the current year. Anything outside that
                    ' range repeats the prompt.
                    If Year(dtmBillingDate) < 1990 Or Year(dtmBillingDate) > Year(Date.Now) Then
                        MessageBox.Show("The year you entered is out of range. Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        Exit Do
                    End If
                Else
                    ' A blank, unparsable or cancelled entry asks whether to stop. Answering No
                    ' shows the prompt again.
                    If MessageBox.Show("The date field is blank, not a valid date or  you clicked Cancel. Would you like to cancel the rebuild?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                        lblRebuildMessage.Text = "Press Close To Exit..."
                        Exit Sub
                    End If
                End If
            Loop


            ' The checked text is converted to a Date here. It is passed back as a string to
            ' PrepareSendFiles through implicit conversion.
            dtmPullDate = Trim(dtmBillingDate)

            If MessageBox.Show("If the data has already been transmitted for this billing date and you continue, the previous data will be overwritten." & ControlChars.CrLf & "Do you want to continue?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Cursor = Cursors.WaitCursor
                GetSendReceiveData("Send")
                Cursor = Cursors.Default
                ' An empty export list ends the run, because PrepareSendFiles would have nothing
                ' to write.
                If dsSendReceive.Tables("tblSendReceive").Rows.Count > 0 Then
                    For intLoop = 0 To dsSendReceive.Tables("tblSendReceive").Rows.Count - 1
                    Next
                Else
                    MessageBox.Show("There was an error extracting the send file list. Processing cannot continue. Please contact support.", "Fatal Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                '/// Prepare the send files
                PrepareSendFiles("Send", dtmPullDate)
            Else
                lblRebuildMessage.Text = "Press Close To Exit..."
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' The rebuild starts as soon as the form is displayed, so the prompt appears over the visible
    ''' form.
    ''' </summary>
    Private Sub RebuildDriverFile_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            RebuildDriverFiles()
        Catch ex As Exception
            WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        '/// close the form
        Try
            Me.Close()
        Catch ex As Exception
            WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        '/// Lauch help for current form
        Try
            ' Opens the form's topic in the help file under the application's HelpFiles folder.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etreblddrvfiles.htm")
        Catch ex As Exception
            WriteLog("Rebuild DriverFile: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the log for the current day under ETLogs next to the executable, creating the folder
    ''' if needed. The file name uses the short date with "/" replaced by "_", and an existing file
    ''' is appended to. Only the message box reports a failure, so the shared stream fields may keep
    ''' their previous values.
    ''' </summary>
    Public Sub OpenFile()
        Dim strFileName As String
        Try
            '/// Open the file for writing, if exists then append otherwise create a new file.
            If Not Directory.Exists(Application.StartupPath & "\ETLogs") Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            strFileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(strFileName) Then
                ' Append mode keeps all of the day's entries in one file across calls.
                fileStream = New FileStream(strFileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFileName, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a timestamped entry and a dashed separator line, opening and closing the daily log
    ''' around each entry so no handle stays open between calls.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the writer first so its buffered text is flushed before the underlying stream is
    ''' closed.
    ''' </summary>
    Public Sub CloseFile()
        Try
            '/// Close the file
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the source line number of the last frame in the exception's stack trace, which is
    ''' the outermost method the exception passed through. GetFileLineNumber gives 0 when no debug
    ''' symbol information is available. A trace with no frames makes the frame lookup fail, and the
    ''' fallback text is returned instead.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Dim st As StackTrace
        Dim sf As StackFrame
        Dim intline As Integer
        Dim strLineNo As String
        Try
            st = New StackTrace(ex1, True)
            sf = st.GetFrame(st.FrameCount - 1)
            intline = sf.GetFileLineNumber
            strLineNo = Convert.ToString(intline)
            Return strLineNo
        Catch ex As Exception
            strLineNo = "Line Number not found."
            Return strLineNo
        End Try
    End Function
End Class
