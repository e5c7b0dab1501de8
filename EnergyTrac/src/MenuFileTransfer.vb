' Runs the file transfer menu form. When shortcut keys are configured, number keys, F1 and Escape
' trigger its buttons. The send, resend and receive buttons each open a TransmitToOffice dialog
' with a different process type. Other buttons delete the local received zip, show the About, help
' or test data forms, or import rows from an XML file into a SQL table as one batch of INSERT
' statements. Most handlers catch their own errors and pass them to WriteLog, which opens the
' day's log file through the shared stream fields, appends one entry, closes it, and tags the
' entry with a line number from FindLineNumber.
Imports System.IO
Imports System.Diagnostics
Imports System.Data.SqlClient


Public Class MenuFileTransfer
    ''' <summary>
    ''' Shared by every instance of the form and valid only between OpenFile and CloseFile, which
    ''' WriteLog calls as a pair around each entry.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter

    Private Sub MenuFileTransfer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Application.DoEvents()
        Try
            ' Shortcuts work only when the same flag that makes the Load handler prefix the button
            ' captions is set, so the numbers shown always match the keys handled here.
            If objConfiguration.ShowShortCutKey Then
                ' The comparison groups as (e.KeyCode = Keys.D1) = True, so the top-row and keypad
                ' digits both fire the same button through PerformClick and reach its normal click
                ' handler.
                If e.KeyCode = Keys.D1 = True Or e.KeyCode = Keys.NumPad1 = True Then
                    btnTransmit.PerformClick()
                End If
                If e.KeyCode = Keys.D2 = True Or e.KeyCode = Keys.NumPad2 = True Then
                    btnRetransmit.PerformClick()
                End If
                If e.KeyCode = Keys.D3 = True Or e.KeyCode = Keys.NumPad3 = True Then
                    btnReceiveFromOffice.PerformClick()
                End If
                If e.KeyCode = Keys.D4 = True Or e.KeyCode = Keys.NumPad4 = True Then
                    btnDeleteLocalFile.PerformClick()
                End If
                If e.KeyCode = Keys.F1 = True Then
                    btnHelp.PerformClick()
                End If
                If e.KeyCode = Keys.Escape = True Then
                    btnReturn.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub MenuFileTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            lblCopyright.Caption = "© " & objConfiguration.Copyright

            objConfiguration.LaptopConfiguration()

            lblCompany.Text = objConfiguration.prptCoopName

            lblVersion.Caption = "Energy Trac Version: " & objConfiguration.VersionNumber
            ' The prefixes 1 to 4 and Esc match the key mapping in the KeyDown handler.
            If objConfiguration.ShowShortCutKey Then
                btnTransmit.Text = " 1 - " & btnTransmit.Text
                btnRetransmit.Text = " 2 - " & btnRetransmit.Text
                btnReceiveFromOffice.Text = " 3 - " & btnReceiveFromOffice.Text
                btnDeleteLocalFile.Text = " 4 - " & btnDeleteLocalFile.Text
                btnReturn.Caption = "Esc - " & btnReturn.Caption
            End If

            lblTime.Text = DateTime.Now.ToString("hh:mm tt")
            ' The timer keeps lblTime current after this first value is set.
            Timer1.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub btnReturn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Any text written to this label is replaced at once with today's date, so the label can only
    ''' ever show the current date.
    ''' </summary>
    Private Sub lblDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDate.TextChanged
        lblDate.Text = Date.Now.Date
    End Sub
    ''' <summary>
    ''' Like lblDate, any assignment is overwritten with the current time in 12-hour format,
    ''' including the one made by Timer1_Tick.
    ''' </summary>
    Private Sub lblTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTime.TextChanged
        lblTime.Text = DateTime.Now.ToString("hh:mm tt")
    End Sub

    Private Sub btnDeleteLocalFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLocalFile.Click
        Try
            ' Nothing is deleted unless the user answers Yes.
            If MessageBox.Show("You have the option to delete the local data file to replace the data with new data." & _
                                     " Doing so will force a reload of all data on the next receive from office. " & vbCrLf & "Do you want to delete the local data file now?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                ' If the zip is already absent, the method ends with no message at all.
                If System.IO.File.Exists(Trim(objConfiguration.LocalReceiveDirectory) & "\psrupdat.zip") Then
                    System.IO.File.Delete(Trim(objConfiguration.LocalReceiveDirectory) & "\psrupdat.zip")
                    ' The second existence check confirms the delete really removed the file
                    ' before success is reported.
                    If System.IO.File.Exists(Trim(objConfiguration.LocalReceiveDirectory) & "\psrupdat.zip") = False Then
                        MessageBox.Show("The local data file has been deleted.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show("The local data file has not been deleted. Please try again.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnTransmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransmit.Click
        ' Each of the three transfer buttons builds a fresh TransmitToOffice and picks its
        ' behavior with ProcessType ("Send", "ReSend" or "Receive"); only the send path sets
        ' StopClickingF8.
        Dim frmTransmit As New TransmitToOffice()
        Try
            frmTransmit.ProcessType = "Send"
            frmTransmit.StopClickingF8 = True
            frmTransmit.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' whether or not it threw.
            If frmTransmit IsNot Nothing Then frmTransmit.Dispose()
        End Try
    End Sub

    Private Sub btnRetransmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetransmit.Click
        Dim frmTransmit As New TransmitToOffice()
        Try
            frmTransmit.ProcessType = "ReSend"
            frmTransmit.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmTransmit IsNot Nothing Then frmTransmit.Dispose()
        End Try
    End Sub

    Private Sub btnReceiveFromOffice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceiveFromOffice.Click
        Dim frmTransmit As New TransmitToOffice()
        Try
            frmTransmit.ProcessType = "Receive"
            frmTransmit.ShowDialog()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmTransmit IsNot Nothing Then frmTransmit.Dispose()
        End Try
    End Sub

    Private Sub btnAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        Dim frmAbout As New About()
        Try
            frmAbout.ShowInTaskbar = False
            frmAbout.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmAbout IsNot Nothing Then frmAbout.Dispose()
        End Try
    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens the etfilexfrmenu.htm topic of the compiled help file under the application
            ' folder; a failure is only logged, with no message to the user.
            Help.ShowHelp(Me, Application.StartupPath + "\HelpFiles\ETHelp.chm", "etfilexfrmenu.htm")
        Catch ex As Exception
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnShowCustomerDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowCustomerDetails.Click
        Dim frmTestData As New TestData()
        Try
            frmTestData.ShowDialog()
        Catch ex As Exception
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmTestData IsNot Nothing Then frmTestData.Dispose()
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = DateTime.Now.ToString("hh:mm tt")
    End Sub


    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        ' The import copies every row of etitm1.xml into tblMstItemMaster1, keeping only the
        ' columns whose names also exist in the SQL table.
        Dim clsDalConnObj As New RenroRia.clsDAL
        Dim strErrMessage As String = String.Empty
        Dim lngRecordsAffected As Long = 0
        Dim dsTable1 As New DataSet
        Dim dsSQLTable As New DataSet
        Dim strSQL As String = String.Empty
        Dim strInsertSQL As String = String.Empty
        Dim strValues As String = String.Empty
        Dim strTableName, strXMLFileName As String


        Dim strAllInsertSQL As String = String.Empty


        strTableName = "tblMstItemMaster1"
        Try
            If System.IO.Directory.Exists(objConfiguration.alnovik_psr) = False Then
                System.IO.Directory.CreateDirectory(objConfiguration.alnovik_psr)
            End If

            ' The file name is appended with no separator, so alnovik_psr has to end with a
            ' backslash.
            strXMLFileName = objConfiguration.alnovik_psr & "etitm1.xml"

            ' A missing directory is created, but the XML file itself is read only if it is
            ' present.
            If IO.File.Exists(strXMLFileName) Then
                dsTable1.ReadXml(strXMLFileName)
            End If

            ' The Select * result is used here only for its column set, which decides which XML
            ' columns take part in each INSERT.
            If Not clsDalConnObj.GetDataSet("Select * from " & strTableName, CommandType.Text, Nothing, dsSQLTable, strErrMessage, strTableName) Then
                Throw New Exception(strErrMessage)
            End If

            ' If the XML file was absent, dsTable1 has no tables, so Tables(0) throws and the
            ' failure is shown and logged.
            For intXMLRows As Integer = 0 To dsTable1.Tables(0).Rows.Count - 1
                strValues = String.Empty
                strInsertSQL = String.Empty
                strInsertSQL = "INSERT INTO " & strTableName & " ("


                ' Example: XML columns ItemCode, Descr, Extra against a table holding ItemCode and
                ' Descr, with row A1 and Bob's, give INSERT INTO tblMstItemMaster1
                ' (ItemCode,Descr) VALUES ('A1','Bob''s').
                For intColumns As Integer = 0 To dsTable1.Tables(0).Columns.Count - 1
                    If dsSQLTable.Tables(0).Columns.Contains(dsTable1.Tables(0).Columns(intColumns).ColumnName) Then
                        strInsertSQL &= dsTable1.Tables(0).Columns(intColumns).ColumnName & ","
                        ' Every value is sent as a quoted string literal with single quotes
                        ' doubled, and a DBNull becomes a quoted single space, so the server
                        ' handles any type conversion.
                        strValues &= If(dsTable1.Tables(0).Rows(intXMLRows)(intColumns) Is DBNull.Value, "' '", "'" & Replace(CStr(dsTable1.Tables(0).Rows(intXMLRows)(intColumns)), "'", "''") & "'") & ","

                    End If


                Next
                ' Both lists end with a comma from the loop, and these Substring calls drop that
                ' last character.
                strInsertSQL = strInsertSQL.Substring(0, strInsertSQL.Length - 1)
                strValues = strValues.Substring(0, strValues.Length - 1)
                strInsertSQL &= ") VALUES (" & strValues & ")"
                ' The statements are joined with line breaks and sent to the server in one
                ' ExecuteNonQuery call rather than one call per row.
                strAllInsertSQL &= vbCrLf & strInsertSQL

            Next

            If Not clsDalConnObj.ExecuteNonQuery(strAllInsertSQL, CommandType.Text, Nothing, strErrMessage, lngRecordsAffected) Then
                Throw New Exception(strErrMessage)
            End If

            ' The success message appears only when the affected count equals the XML row count.
            ' Otherwise nothing is shown, and errors from this method are shown and logged.
            If lngRecordsAffected = dsTable1.Tables(0).Rows.Count Then
                MessageBox.Show("Data imported successfully")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu InterDepatment Transfer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub
    Sub OpenFile()

        Dim fileName As String
        Try
            If System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' Each day gets its own log file; slashes in the culture's short date become
            ' underscores so the date can sit in a file name.
            fileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(fileName) Then
                ' Append opens an existing log without truncating it, and Create starts a new one.
                fileStream = New FileStream(fileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(fileName, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)

        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", _
                        "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            ' Each entry is the current timestamp, the text, and a dashed separator line.
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            ' Closing after every entry means each message is flushed to disk at once and the file
            ' is not held open between calls.
            CloseFile()

        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", _
                        "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Sub CloseFile()
        Try
            ' The writer is closed before the stream so its buffered text is flushed first.
            streamWriter.Close()
            fileStream.Close()

        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", _
                        "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Dim st As StackTrace
        Try
            Dim sf As StackFrame
            Dim line As Integer

            ' Passing True asks for file and line information, which needs debug symbols; without
            ' them GetFileLineNumber returns 0.
            st = New StackTrace(ex1, True)
            ' The last frame of an exception's trace is the outermost method it passed through,
            ' which here is the handler whose Catch block called this function, so the line
            ' reported is in that method.
            sf = st.GetFrame(st.FrameCount - 1)
            line = sf.GetFileLineNumber()
            Return Convert.ToString(line)


        Catch ex As Exception

            ' Any failure while reading the trace, such as finding no frame, gives this fixed text
            ' instead.
            Return "Line Number not found."

        End Try
    End Function

End Class
