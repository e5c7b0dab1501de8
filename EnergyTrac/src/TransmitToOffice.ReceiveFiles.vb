' Receives office data and program updates into this form. ExtractZipFile unpacks the data archive
' PSRUPDAT.ZIP into the local receive folder, and unpacks any other archive into the
' program-update folder. GetSendReceiveData fills dsSendReceive's tblSendReceive with the tables
' to receive, and GetReceiveFiles then starts BackgroundWorker1. The worker's DoWork loads each
' table's file through LoadReceiveFile into a work table and then a master table, while the UI
' thread only animates progress. tblSendReceive must be filled before GetReceiveFiles runs,
' because both threads read it, and the worker reports the end of the load through
' blnBackgroundThread. CheckReceiveCounts, the customer and consolidation calls and
' DeleteSourceFiles do the follow-up work, and GetVersionNumber decides from the downloaded SQL
' script whether the application update applies.
Option Strict Off
Option Explicit On

Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip

Partial Public Class TransmitToOffice
    Inherits Energy_Trac._Base

    Friend WithEvents ProgressBarControl2 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Runs BackgroundWorker1_DoWork, which does the actual table loading, on a separate thread
    ''' once GetReceiveFiles starts it.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents MarqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl

    ''' <summary>
    ''' Filled by CheckPrimaryTables in CheckReceiveCounts; a zero count names that table in the
    ''' warning shown to the user.
    ''' </summary>
    Dim intCustomerCount, intSalesTaxCount, intTermsCount, intItemsCount As Integer
    Dim intLocationsCount, intFuelTaxesCount As Integer
    ''' <summary>
    ''' Used as the listing of .sql files in GetVersionNumber; DeleteSourceFiles declares its own
    ''' locals with these names, so it does not touch these fields.
    ''' </summary>
    Dim diUpdate As DirectoryInfo
    Dim fiUpdate() As FileInfo
    Dim intUpdateLoop As Integer
    ''' <summary>
    ''' Must be True for ExtractZipFile to unpack PSRUPDAT.ZIP; when it is False that call returns
    ''' False and shows no message.
    ''' </summary>
    Dim blncopyzip As Boolean

    ''' <summary>
    ''' Returns True only after the whole extraction finishes. For PSRUPDAT.ZIP it returns False
    ''' when blncopyzip is False, because neither branch then sets the result and a Boolean defaults
    ''' to False. It also returns False when the file is missing or any pass throws.
    ''' </summary>
    Private Function ExtractZipFile(ByVal strFileName As String) As Boolean

        'copies zip file to local directory and extracts it
        Dim objZipCopy As FastZip, FileIO As ZipFile, intzipfilesize As Integer
        Dim dirInfo As DirectoryInfo
        Dim intfilesize As Integer = 1, intfilecopypercent As Integer = 0
        If UCase(Trim(strFileName)) = "PSRUPDAT.ZIP" Then
            Try
                If blncopyzip Then
                    'unzip the new data compressed file
                    If File.Exists(Startup.objConfiguration.LocalReceiveDirectory & "\" & Trim(strFileName)) Then

                        ' Opening the archive as a ZipFile makes a damaged archive throw here,
                        ' into the Catch, before anything is written. It is closed again before
                        ' FastZip opens the same file.
                        FileIO = New ZipFile(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(strFileName))
                        intzipfilesize = FileIO.Size
                        objZipCopy = New FastZip()
                        dirInfo = New DirectoryInfo(Trim(Startup.objConfiguration.LocalReceiveDirectory))
                        intfilesize = FileIO.Size
                        FileIO.Close()

                        lblTransmitMessage.Text += "Extracting Data Zip file..... Please wait" & vbNewLine
                        WriteLog(System.DateTime.Now & ": Extracting Data Zip file..... Please wait")
                        ' FastZip treats the filter as a name pattern, so each pass takes entries
                        ' whose names contain dbf, txt, xml or dat; anything else stays in the archive.
                        ' Overwrite.Always replaces files left from a previous receive.
                        objZipCopy.ExtractZip(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(strFileName), Trim(Startup.objConfiguration.LocalReceiveDirectory), FastZip.Overwrite.Always, Nothing, "dbf", "", False)
                        objZipCopy.ExtractZip(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(strFileName), Trim(Startup.objConfiguration.LocalReceiveDirectory), FastZip.Overwrite.Always, Nothing, "txt", "", False)
                        objZipCopy.ExtractZip(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(strFileName), Trim(Startup.objConfiguration.LocalReceiveDirectory), FastZip.Overwrite.Always, Nothing, "xml", "", False)
                        objZipCopy.ExtractZip(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(strFileName), Trim(Startup.objConfiguration.LocalReceiveDirectory), FastZip.Overwrite.Always, Nothing, "dat", "", False)
                        Application.DoEvents()
                        Me.Refresh()
                        ' Reached only after all four filtered passes succeed; an exception in any
                        ' pass goes to the Catch and the result becomes False, so files from
                        ' earlier passes may already be on disk.
                        ExtractZipFile = True
                        Exit Function
                    Else
                        ' A missing data archive is reported only through the False result, with
                        ' no message or log entry.
                        ExtractZipFile = False
                        Exit Function
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show("An error occurred during the Data Zip file extract process. " & ex.Message & " Data processing cannot continue. Proceeding to check for application update.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                ExtractZipFile = False
                Exit Function
            End Try
        Else
            Try

                ' Any file name other than PSRUPDAT.ZIP is treated as a program update. The whole
                ' archive, with an empty filter, goes into alnovik_prgupdat, the folder
                ' GetVersionNumber later scans for .sql scripts.
                FileIO = New ZipFile(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(strFileName))
                intzipfilesize = FileIO.Size
                objZipCopy = New FastZip()
                dirInfo = New DirectoryInfo(Startup.objConfiguration.alnovik_prgupdat)
                intfilesize = FileIO.Size
                FileIO.Close()

                lblTransmitMessage.Text = "Extracting Program Update Zip file..... Please wait"
                WriteLog(System.DateTime.Now & ": Extracting Program Update Zip file..... Please wait")
                objZipCopy.ExtractZip(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(strFileName), Startup.objConfiguration.alnovik_prgupdat, FastZip.Overwrite.Always, Nothing, "", "", False)
                Application.DoEvents()
                Me.Refresh()
                ExtractZipFile = True
            Catch ex As Exception
                WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                MessageBox.Show("An error occurred during the Program Update Zip file extract process. " & ex.Message & "Processing cannot continue.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ExtractZipFile = False
            End Try
        End If
    End Function
    ''' <summary>
    ''' Leaves tblSendReceive holding one row per table to receive, with the TableDesc, SourceTable
    ''' and TableName columns read by GetReceiveFiles and the worker. When the lookup fails, the old
    ''' rows have already been cleared, so callers then see an empty table.
    ''' </summary>
    Private Sub GetSendReceiveData(ByVal strSendReceiveType As String)

        'Select all the tables that need sent/received
        Dim blnTableExists As Boolean

        blnTableExists = dsSendReceive.Tables.Contains("tblSendReceive")

        'Delete the previous data from the Dataset temp table
        If blnTableExists Then dsSendReceive.Tables("tblSendReceive").Rows.Clear()

        Try
            'Select all the tables that need sent/received
            If Not objclsFileTransfer.GetSendReceiveData(strSendReceiveType, Startup.objConfiguration.HostType, dsSendReceive, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If


            If dsSendReceive.Tables("tblSendReceive").Rows.Count = 0 Then
                Application.DoEvents()
                Me.Refresh()

            End If
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            MessageBox.Show("An error has occurred selecting the send/receive data. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub
    Private Sub GetReceiveFiles()

        Dim intLoop As Integer
        Try
            ' The worker is started before the progress loop. The loop below only reports progress
            ' while DoWork loads the files at the same time. If the worker is still busy from an
            ' earlier run, RunWorkerAsync throws InvalidOperationException, which the Catch shows
            ' as a message.
            BackgroundWorker1.RunWorkerAsync()

            ProgressBarControl2.Properties.Minimum = 1
            ProgressBarControl2.Properties.Maximum = ProgressBarControl2.Properties.Minimum = 1
            ' This is the range the bar uses. For example, with 5 rows the range is 1 to 4, and
            ' the loop below calls PerformStep five times.
            ProgressBarControl2.Properties.Maximum = dsSendReceive.Tables("tblSendReceive").Rows.Count - 1
            ProgressBarControl2.Properties.Step = 1
            MarqueeProgressBarControl1.Visible = True
            MarqueeProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
            MarqueeProgressBarControl1.Properties.ShowTitle = True
            MarqueeProgressBarControl1.Properties.MarqueeAnimationSpeed = 100
            MarqueeProgressBarControl1.Properties.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.PingPong

            lblTransmitMessage.Text += "Get Receive Files Started....." & vbNewLine
            Application.DoEvents()
            Me.Refresh()
            If dsSendReceive.Tables("tblSendReceive").Rows.Count > 0 Then
                Application.DoEvents()
                Me.Refresh()
                ' The loop reads no file contents. It only checks which kind of file exists for
                ' the row, to choose the CopySleep argument: 2 for .txt and 3 for .xml, with no
                ' call for a .dat file or a missing file.
                For intLoop = 0 To dsSendReceive.Tables("tblSendReceive").Rows.Count - 1
                    Application.DoEvents()
                    Me.Refresh()
                    MarqueeProgressBarControl1.Text = "Processing " & Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop)("TableDesc"))
                    ProgressBarControl2.PerformStep()
                    ProgressBarControl2.Update()
                    If System.IO.File.Exists(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop)("SourceTable")) + ".txt") Then

                        CopySleep(2)
                        Application.DoEvents()
                        Me.Refresh()


                    ElseIf System.IO.File.Exists(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop)("SourceTable")) + ".xml") Then

                        CopySleep(3)
                        Application.DoEvents()
                        Me.Refresh()

                    End If
                    Application.DoEvents()
                    Me.Refresh()
                Next
                ' Hiding the bar here does not mean the load has finished, because the worker may
                ' still be running; completion is signalled through blnBackgroundThread at the end
                ' of DoWork.
                CopySleep(2)
                LabelControl1.Text = ""
                ProgressBarControl2.Hide()
                ProgressBarControl2.Visible = False
                Application.DoEvents()
                Me.Refresh()
            End If
            lblTransmitList.Text = ""
            lblTransmitList1.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Loads each received file into its master table: SourceTable.xml (a DataSet's XML), SourceTable.txt
    ''' (a header line of column names, then one row a line, quoted fields separated by commas, or by
    ''' tabs in a tab file) or SourceTable.dat (quoted comma-separated fields in the table's column
    ''' order, no header). The rows go into the work table named SourceTable, then the
    ''' UpdateMasterTables* procedure moves them into TableName.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim strMsg As String = ""
        ' Select() returns an array of the rows, so the loop walks a fixed set of rows rather than
        ' the live collection.
        For Each drTable As DataRow In dsSendReceive.Tables("tblSendReceive").Select()
            ' Each table is handled on its own. A failure is logged and the next table is still
            ' loaded, but the failing table's work table may already have been emptied or partly
            ' filled by LoadReceiveFile.
            Try
                LoadReceiveFile(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(drTable("SourceTable")), Trim(drTable("SourceTable")), Trim(drTable("TableName")))
            Catch ex As Exception
                WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
        Next
        ' Runs once after every table has been tried, whether or not some of them failed; a False
        ' result is only logged.
        If Not objclsFileTransfer.UpdateCustomerIncludeExclude(Trim(Startup.objConfiguration.StateInEx), Trim(Startup.objConfiguration.StateInExOnly), Trim(Startup.objConfiguration.CustNumLimit), Trim(Startup.objConfiguration.GreaterLessLimit), strMsg) Then
            WriteLog("Transmit/Receive files: Error Message:" & strMsg)
        End If
        ' CaseSend waits on this flag for the load to finish.
        blnBackgroundThread = True
    End Sub

    ''' <summary>
    ''' strFile is the path without an extension. .xml is preferred over .txt, and .txt over .dat,
    ''' so only one file per table is read. Any failure is thrown to the caller after the work table
    ''' has possibly been changed.
    ''' </summary>
    Private Sub LoadReceiveFile(ByVal strFile As String, ByVal strSource As String, ByVal strDest As String)
        Dim dsWork As New DataSet, dsFile As New DataSet, strMsg As String = ""
        Dim strColumns As New List(Of String), lstRows As New List(Of String())
        Dim strLines() As String, chrSep As Char = ","c, blnDat As Boolean = False
        If File.Exists(strFile & ".xml") Then
            dsFile.ReadXml(strFile & ".xml")
            ' An XML file with no table leaves both the work table and the master table untouched.
            If dsFile.Tables.Count = 0 Then Exit Sub
            For Each dc As DataColumn In dsFile.Tables(0).Columns
                strColumns.Add(dc.ColumnName)
            Next
            For Each dr As DataRow In dsFile.Tables(0).Rows
                ' XML values become strings, and DBNull becomes Nothing, which the insert below
                ' sends as DBNull. Text and dat fields are never Nothing, so an empty field in
                ' those files is inserted as an empty string, not NULL.
                lstRows.Add(Array.ConvertAll(dr.ItemArray, Function(o) If(IsDBNull(o), Nothing, CStr(o))))
            Next
        ElseIf File.Exists(strFile & ".txt") Then
            strLines = File.ReadAllLines(strFile & ".txt")
            If strLines.Length = 0 Then Exit Sub
            ' The separator is chosen from the header line alone. If the header has a tab, every
            ' line is split on tabs; otherwise every line is split on commas.
            If strLines(0).Contains(vbTab) Then chrSep = ControlChars.Tab
            strColumns.AddRange(SplitReceiveLine(strLines(0), chrSep))
            For intLine As Integer = 1 To strLines.Length - 1
                ' Blank lines are skipped, and so are not counted as rows.
                If strLines(intLine).Trim <> "" Then lstRows.Add(SplitReceiveLine(strLines(intLine), chrSep))
            Next
        ElseIf File.Exists(strFile & ".dat") Then
            blnDat = True
            For Each strLine As String In File.ReadAllLines(strFile & ".dat")
                ' A dat file has no header line, so every line that is not blank is a data row;
                ' its column names are taken from the work table below.
                If strLine.Trim <> "" Then lstRows.Add(SplitReceiveLine(strLine, ","c))
            Next
        Else
            ' With no matching file, nothing is deleted or inserted and no master update runs for
            ' this table.
            Exit Sub
        End If
        ' The work table gives the columns a file may fill; any other column of the file is left out.
        If Not objclsFileTransfer.GetDataSet("SELECT * FROM " & strSource & " WHERE 1 = 0", CommandType.Text, Nothing, dsWork, strMsg, "tblWork") Then Throw New Exception(strMsg)
        If blnDat Then
            For Each dc As DataColumn In dsWork.Tables("tblWork").Columns
                strColumns.Add(dc.ColumnName)
            Next
        End If
        ' The work table is emptied only after a file has been found and the schema read. If an
        ' insert below throws, the rows inserted so far stay in the work table and no master
        ' update runs.
        If Not objclsFileTransfer.ExecuteNonQuery("DELETE FROM " & strSource, CommandType.Text, Nothing, strMsg) Then Throw New Exception(strMsg)
        Dim intColumns As Integer = 0
        For Each strRow As String() In lstRows
            Dim strNames As New List(Of String), sqlParams As New List(Of SqlClient.SqlParameter)
            ' Only positions present in both the row and the column list are used. A row shorter
            ' than the header leaves the later columns out of the insert, and a row longer than
            ' the header has its extra fields dropped.
            For intCol As Integer = 0 To Math.Min(strRow.Length, strColumns.Count) - 1
                ' DataColumnCollection.Contains ignores case. The next line takes the name as the
                ' work table spells it, so a header saying custno still inserts into CustNo.
                If dsWork.Tables("tblWork").Columns.Contains(strColumns(intCol)) Then
                    strNames.Add(dsWork.Tables("tblWork").Columns(strColumns(intCol)).ColumnName)
                    ' Parameters are numbered over matched columns only. For example, a header
                    ' CustNo,Name,Zip, a work table with only CustNo and Name, and the line
                    ' "001","Smith, J","12345" give INSERT INTO src (CustNo,Name) VALUES
                    ' (@p0,@p1), with Zip skipped.
                    sqlParams.Add(New SqlClient.SqlParameter("@p" & sqlParams.Count, If(strRow(intCol) Is Nothing, CObj(DBNull.Value), strRow(intCol))))
                End If
            Next
            ' intColumns ends as the largest number of columns matched by any one row; only the
            ' dat update receives it, and it stays 0 when there are no rows.
            intColumns = Math.Max(intColumns, strNames.Count)
            ' A row matching no work-table column is skipped and not inserted.
            If strNames.Count = 0 Then Continue For
            If Not objclsFileTransfer.ExecuteNonQuery("INSERT INTO " & strSource & " (" & String.Join(",", strNames) & ") VALUES (" & String.Join(",", sqlParams.ConvertAll(Function(p) p.ParameterName)) & ")", CommandType.Text, sqlParams.ToArray(), strMsg) Then Throw New Exception(strMsg)
        Next
        ' XML files keep the comma separator, so they go to UpdateMasterTables like comma text
        ' files. The tab update is told which of the five named columns appeared in the file's
        ' header.
        If blnDat Then
            If Not objclsFileTransfer.UpdateMasterTablesDatFile(strSource, strDest, strDest, intColumns, strMsg) Then Throw New Exception(strMsg)
        ElseIf chrSep = ControlChars.Tab Then
            If Not objclsFileTransfer.UpdateMasterTablesTab(strSource, strDest, strColumns.Contains("chrStatusCode"), strColumns.Contains("chrBookingTaxable"), strColumns.Contains("chrLastPaymentDate"), strColumns.Contains("addr1"), strColumns.Contains("chrSalesTaxID"), strMsg) Then Throw New Exception(strMsg)
        Else
            If Not objclsFileTransfer.UpdateMasterTables(strSource, strDest, strMsg) Then Throw New Exception(strMsg)
        End If
    End Sub

    ''' <summary>Splits a line of a received file into its fields; a field may be quoted ("" is a quote inside one).</summary>
    Private Function SplitReceiveLine(ByVal strLine As String, ByVal chrSep As Char) As String()
        ' Reads the line one character at a time, with blnQuoted tracking whether the scan is
        ' inside quotes, so a separator between quotes stays part of the field.
        Dim lstFields As New List(Of String), sbField As New System.Text.StringBuilder, blnQuoted As Boolean = False
        For intChar As Integer = 0 To strLine.Length - 1
            Dim chrThis As Char = strLine(intChar)
            If chrThis = """"c Then
                ' Inside quotes, a doubled quote adds one literal quote and skips the second
                ' character. For example, "a ""b""",c gives the fields a "b" and c. Outside
                ' quotes, "" opens and closes quoting again and adds nothing.
                If blnQuoted AndAlso intChar + 1 < strLine.Length AndAlso strLine(intChar + 1) = """"c Then
                    sbField.Append(""""c) : intChar += 1
                Else
                    blnQuoted = Not blnQuoted
                End If
            ElseIf chrThis = chrSep AndAlso Not blnQuoted Then
                ' The trim covers the whole field, including spaces that were inside the quotes,
                ' so " x " becomes x.
                lstFields.Add(sbField.ToString.Trim) : sbField.Length = 0
            Else
                sbField.Append(chrThis)
            End If
        Next
        ' The last field is always added. An empty line therefore gives one empty field, and a,b,
        ' gives three fields, the last one empty.
        lstFields.Add(sbField.ToString.Trim)
        Return lstFields.ToArray()
    End Function

    Private Sub ProcessCustomerUpdateTable()
        Try

            ' The call's result is not checked, so only an exception reaches the message below; a
            ' failure reported through strErrMsg goes unnoticed here.
            objclsFileTransfer.UpdateCustomerChanges(strErrMsg)
            Application.DoEvents()
            Me.Refresh()
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            MessageBox.Show("An error has occurred updating the customer changes. " & ex.Message & vbNewLine & "Please contact support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Application.DoEvents()
        Me.Refresh()
    End Sub
    Private Sub CheckReceiveCounts()

        'Check the counts of the following tables to confirm some records were extracted
        Dim blnErr As Boolean, strMsg As String
        Try
            ' The six count fields are read right after this call, so the code depends on
            ' CheckPrimaryTables setting them. Only five are tested below, because the fuel-tax
            ' count has no check.
            If Not objclsFileTransfer.CheckPrimaryTables(intCustomerCount, intSalesTaxCount, intTermsCount, intItemsCount, intLocationsCount, intFuelTaxesCount, strErrMsg) Then
                Throw New Exception(strErrMsg)
            End If
            strMsg = "Primary table(s) without records:" & vbCr & vbCr
            blnErr = False
            If intCustomerCount = 0 Then
                blnErr = True
                strMsg = strMsg & "Customers" & vbCr
            End If
            Application.DoEvents()
            Me.Refresh()

            If intSalesTaxCount = 0 Then
                blnErr = True
                strMsg = strMsg & "Sales Tax" & vbCr
            End If
            Application.DoEvents()
            Me.Refresh()

            If intTermsCount = 0 Then
                blnErr = True
                strMsg = strMsg & "Terms" & vbCr
            End If
            If intItemsCount = 0 Then
                blnErr = True
                strMsg = strMsg & "Inventory Items" & vbCr
            End If
            If intLocationsCount = 0 Then
                blnErr = True
                strMsg = strMsg & "Locations" & vbCr
            End If

            Application.DoEvents()
            Me.Refresh()
            ' One message lists every empty table. For example, zero customers and zero terms give
            ' a single box naming Customers and Terms, followed by the advice text.
            If blnErr Then
                strMsg = strMsg & vbNewLine & "Without records in all the primary tables, no invoice processing can be done. You may try to re-run the receive from office process to confirm there was not a problem with loading the tables. However, if you decide to try the receive again and get this message after the second attempt, please contact your central office to confirm the data was included in the most recent update."
                MessageBox.Show(strMsg, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Application.DoEvents()
            Me.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' With "Send", removes this driver's files from the send folder. With any other value, removes
    ''' the .dbf, .txt and .xml files from the local receive folder, leaving other files there, such
    ''' as .dat files and archives.
    ''' </summary>
    Private Sub DeleteSourceFiles(ByVal strType As String)

        'Check the Send Directory Exist.
        Dim blnFileExist As Boolean = False
        Dim diUpdate As DirectoryInfo
        Dim fiUpdate() As FileInfo
        Dim intfileindex As Integer
        Dim strFileType As String
        Try
            ' The send folder is created when it is missing, even when the receive folder is the
            ' one being cleaned.
            If Not IO.Directory.Exists(Startup.objConfiguration.alnovik_send) Then
                IO.Directory.CreateDirectory(Startup.objConfiguration.alnovik_send)
            End If

            If strType = "Send" Then

                ' The driver ID is used as the file extension; a driver ID of 12, for example,
                ' gives the pattern *.12.
                strFileType = "*." & Trim(Startup.objConfiguration.DriverID)
                diUpdate = New DirectoryInfo(Startup.objConfiguration.alnovik_send)
                fiUpdate = diUpdate.GetFiles(strFileType)
                For intfileindex = 0 To fiUpdate.Length - 1
                    ' alnovik_send gets no separator added, unlike LocalReceiveDirectory, so the
                    ' setting must end with a backslash.
                    If File.Exists(Startup.objConfiguration.alnovik_send & Trim(fiUpdate(intfileindex).Name)) Then

                        File.Delete(Startup.objConfiguration.alnovik_send & Trim(fiUpdate(intfileindex).Name))
                    End If
                Next intfileindex
            Else
                strFileType = "*.dbf"
                diUpdate = New DirectoryInfo(Trim(Startup.objConfiguration.LocalReceiveDirectory & "\"))
                fiUpdate = diUpdate.GetFiles(strFileType)
                For intfileindex = 0 To fiUpdate.Length - 1
                    If File.Exists(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(fiUpdate(intfileindex).Name)) Then

                        File.Delete(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(fiUpdate(intfileindex).Name))
                    End If
                Next intfileindex
                strFileType = "*.txt"
                diUpdate = New DirectoryInfo(Trim(Startup.objConfiguration.LocalReceiveDirectory & "\"))
                fiUpdate = diUpdate.GetFiles(strFileType)
                For intfileindex = 0 To fiUpdate.Length - 1
                    If File.Exists(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(fiUpdate(intfileindex).Name)) Then

                        File.Delete(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(fiUpdate(intfileindex).Name))
                    End If
                    Application.DoEvents()
                    Me.Refresh()
                Next intfileindex
                Application.DoEvents()
                Me.Refresh()
                strFileType = "*.xml"
                diUpdate = New DirectoryInfo(Trim(Startup.objConfiguration.LocalReceiveDirectory & "\"))
                fiUpdate = diUpdate.GetFiles(strFileType)
                For intfileindex = 0 To fiUpdate.Length - 1
                    If File.Exists(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(fiUpdate(intfileindex).Name)) Then

                        File.Delete(Trim(Startup.objConfiguration.LocalReceiveDirectory) & "\" & Trim(fiUpdate(intfileindex).Name))
                    End If
                Next intfileindex
                Application.DoEvents()
                Me.Refresh()
            End If
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    Private Sub SetConsolodation()
        Try
            'Turn on any tables they are not allowing to send in the Send/Receive Options(ConsolidationConfiguration)
            objclsFileTransfer.SetConsolodation(Startup.objConfiguration.DriverID, Startup.objConfiguration.MinorCode, strErrMsg)
            Application.DoEvents()
            Me.Refresh()
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            MessageBox.Show("An error has occurred setting the consolidation data. " & ex.Message & vbNewLine & "Please contact support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.DoEvents()
            Me.Refresh()
        End Try
    End Sub
    ''' <summary>
    ''' Sets boolUpdateApp only on some paths. It stays as the caller passed it when the update
    ''' folder holds no .sql file, or when the script never contains the UpdateVersionNumber
    ''' procedure; it is set to False when the stored version cannot be read.
    ''' </summary>
    Private Sub GetVersionNumber(ByRef boolUpdateApp As Boolean)
        Dim dsVersion As New DataSet, blnfound As Boolean = False, strversionfile As String, strlocalversion As String
        Dim strserverversion As String, strstartline As String, strnextline As String, strRollBackVersion As String
        Dim oStread As StreamReader
        Dim blnProcFound As Boolean

        blnProcFound = False
        Try
            Try

                If Not objclsFileTransfer.GetchrParamValue(dsVersion, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If

                ' Even when the read succeeds, an empty result is treated as an error, so the user
                ' sees the message and no update is applied.
                If dsVersion.Tables("tblVersion").Rows.Count = 0 Then
                    Throw New Exception("No Data Found.")
                End If
            Catch ex As Exception
                WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                MessageBox.Show("An error has occurred selecting the existing version number. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                boolUpdateApp = False
                Exit Sub
            End Try
            Application.DoEvents()
            Me.Refresh()
            If dsVersion.Tables.Contains("tblVersion") Then
                If dsVersion.Tables("tblVersion").Rows.Count > 0 Then
                    ' Only the first row's chrParamValue is used as the installed version.
                    strlocalversion = dsVersion.Tables("tblVersion").Rows(0)("chrParamValue")
                Else
                    boolUpdateApp = False
                    Exit Sub
                End If
            Else
                boolUpdateApp = False
                Exit Sub
            End If
            'Check the sql file for the version number

            If strlocalversion Is Nothing Or Trim(strlocalversion) = "" Then
                boolUpdateApp = False
                Exit Sub

            End If
            Application.DoEvents()
            Me.Refresh()
            If Directory.Exists(Startup.objConfiguration.alnovik_prgupdat) Then
                diUpdate = New DirectoryInfo(Startup.objConfiguration.alnovik_prgupdat)
                fiUpdate = diUpdate.GetFiles("*.sql")
                If fiUpdate.Length > 0 Then
                    ' Every .sql file is visited, but each pass overwrites strversionfile and
                    ' blnfound, so only the last file GetFiles returns is read below.
                    For intUpdateLoop = 0 To fiUpdate.Length - 1
                        Try
                            If fiUpdate(intUpdateLoop).Exists Then
                                strversionfile = Trim(fiUpdate(intUpdateLoop).Name)
                                blnfound = True
                            Else
                                blnfound = False
                            End If
                        Catch ex As Exception
                            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                            MessageBox.Show("An error has occurred locating the new SQL file. " & ex.Message & vbNewLine & "Please contact Energy Trac support. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try
                    Next
                End If
            End If
            Application.DoEvents()
            Me.Refresh()
            If blnfound Then
                ' alnovik_prgupdat is joined to the file name with no separator, so the setting
                ' must end with a backslash.
                oStread = New StreamReader(Startup.objConfiguration.alnovik_prgupdat & Trim(strversionfile))
                ' Lines are read until the UpdateVersionNumber procedure is found, and then until
                ' its first line containing "Set chrParamValue =". At the end of the file,
                ' ReadLine returns Nothing, InStr on Nothing returns 0, and the loop condition
                ' ends the loop.
                Do
                    strstartline = oStread.ReadLine()
                    If Not blnProcFound Then
                        If InStr(strstartline, "CREATE PROCEDURE UpdateVersionNumber", CompareMethod.Text) > 0 Then
                            blnProcFound = True
                        End If
                    End If
                    If blnProcFound Then
                        If InStr(strstartline, "Set chrParamValue =", CompareMethod.Text) > 0 Then
                            strnextline = Mid(strstartline, InStr(strstartline, "=", CompareMethod.Text) + 1)
                            ' The installed version without dots is used only for the rollback
                            ' test below. For example, 2.1.5 becomes 215.
                            strlocalversion = Replace(strlocalversion, ".", "", , , CompareMethod.Text)
                            strnextline = Replace(strnextline, ".", "", , , CompareMethod.Text)
                            strnextline = Replace(strnextline, "'", "", , , CompareMethod.Text)

                            ' Both versions are compared segment by segment as whole numbers. A
                            ' local "2.1.5" is older than "Set chrParamValue = '2.1.6'", and
                            ' "2.10" counts as higher than "2.9.1".
                            If CompareVersionText(Mid(strstartline, InStr(strstartline, "=", CompareMethod.Text) + 1), CStr(dsVersion.Tables("tblVersion").Rows(0)("chrParamValue"))) > 0 Then
                                boolUpdateApp = True
                            Else
                                boolUpdateApp = False
                            End If
                            Application.DoEvents()
                            Me.Refresh()
                            ' A rollback setting equal to the installed version stops the update
                            ' even when the script is newer. For example, RollBackVersion '2.1.5'
                            ' and an installed 2.1.5 both reduce to 215, so boolUpdateApp becomes
                            ' False.
                            If Startup.objConfiguration.RollBackFlag.Trim = "Y" Then
                                If Not Startup.objConfiguration.RollBackVersion.Trim = "" Then
                                    strRollBackVersion = Startup.objConfiguration.RollBackVersion
                                    strRollBackVersion = Replace(strRollBackVersion, ".", "", , , CompareMethod.Text)
                                    strRollBackVersion = Replace(strRollBackVersion, "'", "", , , CompareMethod.Text)
                                    If IsNumeric(strRollBackVersion) Then
                                        If CInt(strRollBackVersion) = CInt(strlocalversion) Then
                                            boolUpdateApp = False
                                        End If
                                    End If

                                End If
                            End If

                            Application.DoEvents()
                            Me.Refresh()
                            If boolUpdateApp Then
                                ' UpdateRollBack is called only when an update has been decided;
                                ' the loop then stops at the first Set line.
                                UpdateRollBack()
                            End If
                            Exit Do
                        Else
                            ' Every line of the procedure before its Set line resets the flag to
                            ' False, so a procedure with no Set line leaves boolUpdateApp False.
                            boolUpdateApp = False
                        End If
                    End If
                    Application.DoEvents()
                    Me.Refresh()
                Loop While Not strstartline Is Nothing
            End If
            ' The reader is closed and set to Nothing here, so the Finally closes it again only
            ' when an exception skipped this line.
            If Not oStread Is Nothing Then oStread.Close()
            Application.DoEvents()
            Me.Refresh()
            oStread = Nothing
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not oStread Is Nothing Then oStread.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns 1, -1 or 0 after removing single quotes and splitting on dots, so " '2.1.6'" is
    ''' compared as 2, 1, 6.
    ''' </summary>
    Private Function CompareVersionText(ByVal strFirst As String, ByVal strSecond As String) As Integer
        Dim arrFirst() As String = Split(Replace(Trim(strFirst), "'", ""), ".")
        Dim arrSecond() As String = Split(Replace(Trim(strSecond), "'", ""), ".")
        Dim intIndex, intFirst, intSecond As Integer
        ' Walks to the length of the longer version and treats a missing segment as 0, so 2.1 and
        ' 2.1.0 compare equal. A segment that is not a number makes CInt throw
        ' InvalidCastException, which GetVersionNumber's outer Catch logs.
        For intIndex = 0 To Math.Max(arrFirst.Length, arrSecond.Length) - 1
            intFirst = 0
            intSecond = 0
            If intIndex < arrFirst.Length Then intFirst = CInt(arrFirst(intIndex))
            If intIndex < arrSecond.Length Then intSecond = CInt(arrSecond(intIndex))
            ' The first segment that differs decides the result. For example, 2.10 against 2.9.1
            ' stops at 10 against 9 and returns 1.
            If intFirst <> intSecond Then Return Math.Sign(intFirst - intSecond)
        Next
        Return 0
    End Function
End Class
