' A form that prepares a transfer to or from the office, choosing one of three jobs (Send, ReSend
' or Receive) from strProcessType when it loads. For a send, it asks clsFileTransfer for the list
' of tables and their record counts. It adds the PDFs in the Invoice and DelDoc folders whose
' names carry the billing date, shows each table's description and count in two side-by-side
' labels, and stops if the total is zero. It then creates the local and alnovik folders.
' Class-level fields such as intLoop, intTotalRecords and strFileDate are shared across methods,
' and every method logs errors with WriteLog and shows them instead of rethrowing.
Partial Public Class TransmitToOffice
    Inherits _Base

    ''' <summary>
    ''' Supplies the send/receive table list and each table's record count; it is created in the
    ''' Load handler, so Send_To_Office depends on Load having run first.
    ''' </summary>
    Dim objclsFileTransfer As RenroRia.clsFileTransfer
    Dim strErrMsg As String
    Dim strProcessType As String
    ''' <summary>
    ''' Filled by GetSendReceiveData with table tblSendReceive, whose rows give TableName and
    ''' TableDesc; Send_To_Office writes each table's count back into the row's RecordCount column.
    ''' </summary>
    Dim dsSendReceive As DataSet
    ''' <summary>
    ''' Used two ways: as the per-table count returned by GetSendReceiveCount, and afterwards as the
    ''' running total that decides whether there is anything to send.
    ''' </summary>
    Dim intTotalRecords As Integer
    Dim strTableName As String
    ''' <summary>
    ''' Loop counter shared by Send_To_Office's table loop and NavMessage, so each method leaves it
    ''' holding its last value.
    ''' </summary>
    Dim intLoop As Integer
    Dim blnUpdateApp As Boolean
    Dim blnUseLocalFile As Boolean
    ''' <summary>
    ''' SK appends the billing date digits to this field, and nothing in this class clears it.
    ''' </summary>
    Dim strFileDate As String
    Dim intloop1 As Integer
    Dim strFileName As String
    Dim intInvoiceCount As Integer

    Friend WithEvents lblTransmitMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTransmitList As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTransmitList1 As DevExpress.XtraEditors.LabelControl

    Private Sub TransmitToOffice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            objclsFileTransfer = New RenroRia.clsFileTransfer
            dsSendReceive = New DataSet
            sbFileString = New System.Text.StringBuilder
            fiLocal = New System.IO.FileInfo(Trim(objConfiguration.LocalReceiveDirectory) & "\psrupdat.zip")
            ' The prefixes name the keys that the KeyDown handler below maps to these two buttons.
            If objConfiguration.ShowShortCutKey = True Then
                btnClose.Caption = "Esc - " & btnClose.Caption
                btnHelp.Caption = "F1 - " & btnHelp.Caption
            End If
            ' ProcessType, set by the File Transfer menu, names the job the form runs.
            Select Case strProcessType
                Case "Send"
                    Send_To_Office()
                Case "ReSend"
                    Resend_To_Office()
                Case "Receive"
                    Receive_From_Office()
            End Select
        Catch ex As Exception
            ' Errors raised while dispatching are reported here; each job also has its own Catch,
            ' so this only sees what those let through.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub TransmitToOffice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape presses Close only while that button is enabled; F1 always presses Help.
        If e.KeyCode = Keys.Escape AndAlso btnClose.Enabled Then btnClose.PerformClick()
        If e.KeyCode = Keys.F1 Then btnHelp.PerformClick()
    End Sub

    Public Sub Send_To_Office()
        Try
            WriteLog(Date.Now & ":  Transfer Type : Transmit.")
            WriteLog(Date.Now & ":  Starting Transmit to office process.")

            ' Both folders are created before the PDF scans further down, because
            ' DirectoryInfo.GetFiles throws DirectoryNotFoundException on a missing folder.
            If Not System.IO.Directory.Exists(Application.StartupPath & "\DelDoc") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\DelDoc")
            End If

            If Not System.IO.Directory.Exists(Application.StartupPath & "\Invoice") Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\Invoice")
            End If

            ' This value is passed to GetSendReceiveData and selects which set of tables is
            ' returned.
            strProcessType = "Send"
            ' The form is repainted before the blocking data call so its new caption and labels
            ' show while it waits.
            Application.DoEvents()
            Me.Refresh()
            Application.DoEvents()
            Me.Refresh()

            Me.Text = "Transmit to Office"

            Try
                WriteLog(Date.Now & ":  Getting Send and receive Data.")

                ' A False return with strErrMsg filled is turned into an exception, so a failed
                ' query and an empty table list both reach the single Catch below.
                If Not objclsFileTransfer.GetSendReceiveData(strProcessType, objConfiguration.HostType, dsSendReceive, strErrMsg) Then
                    Throw New Exception(strErrMsg)
                End If

                If dsSendReceive.Tables("tblSendReceive").Rows.Count = 0 Then
                    Throw New Exception("No Data Found.")
                End If
            Catch Exp As Exception
                WriteLog("Transmit/Receive files: " & _
                       "Error Message:" & Exp.Message & _
                       "Error Description :" & Exp.StackTrace & _
                       " Line No: " & FindLineNumber(Exp))

                MessageBox.Show("An error has occurred selecting the send/receive data. " & Exp.Message, "Error", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)

                ' Logging still runs after Close; the Exit Sub is what stops the rest of the send
                ' from running once the data is unusable.
                Me.Close()

                WriteLog(Date.Now & ": An error has occurred selecting the send/receive data." & Exp.Message)
                Application.DoEvents()
                Me.Refresh()
                Exit Sub
            Finally

            End Try

            intTotalRecords = 0
            If dsSendReceive.Tables("tblSendReceive").Rows.Count > 0 Then
                ' "File Description" is 16 characters, so Space(34) pads it to column 50 before
                ' the count heading.
                lblTransmitMessage.Text = Trim("File Description") & Space(50 - Len(Trim("File Description"))) & "Record Count/Status"
                lblTransmitList.Text = ""
                lblTransmitList1.Text = ""

                For intLoop = 0 To dsSendReceive.Tables("tblSendReceive").Rows.Count - 1
                    strTableName = Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableName"))
                    ' A failed count for one table does not stop the loop: its RecordCount becomes
                    ' 0 and the next table is processed.
                    Try
                        WriteLog(Date.Now & ":  Getting Send and receive count.")
                        'Call function to count the number of records in the table

                        If Not objclsFileTransfer.GetSendReceiveCount(strTableName, intTotalRecords, strErrMsg) Then
                            Throw New Exception(strErrMsg)
                        End If
                        Application.DoEvents()
                        Me.Refresh()
                    Catch Exp As Exception
                        WriteLog("Transmit/Receive files: " & _
                                                      "Error Message:" & Exp.Message & _
                                                      "Error Description :" & Exp.StackTrace & _
                                                      " Line No: " & FindLineNumber(Exp))

                        MessageBox.Show("An error has occurred selecting the table count for " & dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableName") & _
                                        ". " & Exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("RecordCount") = 0
                        intTotalRecords = 0


                        WriteLog(Date.Now & ": An error has occurred selecting the table count for " & dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableName") & _
                                        ". " & Exp.Message)
                    End Try
                    ' After a failed count intTotalRecords was set to 0 in the Catch, so the row
                    ' gets 0 rather than the previous table's count.
                    dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("RecordCount") = intTotalRecords

                    ' Descriptions and counts go to two labels, one line per table, so each count
                    ' sits on the same line as its description.
                    lblTransmitList.Text += Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("TableDesc")) & vbCrLf
                    lblTransmitList1.Text += Trim(dsSendReceive.Tables("tblSendReceive").Rows(intLoop).Item("RecordCount")) & vbCrLf

                    Application.DoEvents()
                    Me.Refresh()
                Next
            Else
                MessageBox.Show("There was an error extracting the send file list. Processing cannot continue." & vbCrLf & "Please contact support.", "Error", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                WriteLog(Date.Now & ": There was an error extracting the send file list. Processing cannot continue.")
                Exit Sub
            End If

            ' Adds each row's RecordCount onto whatever intTotalRecords already holds.
            For intloop1 = 0 To dsSendReceive.Tables("tblSendReceive").Rows.Count - 1
                intTotalRecords += dsSendReceive.Tables("tblSendReceive").Rows(intloop1).Item("RecordCount")
            Next intloop1

            ' Counts invoice PDFs whose file names end in the current billing date; DelDoc files
            ' are added to the same counter below.
            intInvoiceCount = 0
            Dim strfiles() As IO.FileInfo
            Dim objDir As New System.IO.DirectoryInfo(Application.StartupPath & "\Invoice\")
            strfiles = objDir.GetFiles("*.pdf")
            Dim fileInfo1 As System.IO.FileInfo
            Application.DoEvents()
            Me.Refresh()
            For Each fileInfo1 In strfiles
                strFileName = fileInfo1.Name
                ' GetFiles("*.pdf") ignores case, and so does this check. The Replace
                ' below is case-insensitive and strips every ".pdf" in the name.
                If String.Equals(fileInfo1.Extension, ".pdf", StringComparison.OrdinalIgnoreCase) Then
                    strFileName = Replace(strFileName, ".pdf", "", 1, -1, CompareMethod.Text)
                End If
                Dim FileParts() As String
                Dim FileDate As String
                ' The date is the last space-separated word of the name with "~" replaced by "/",
                ' so a name ending " month~day~year.pdf" yields "month/day/year".
                FileParts = strFileName.Split(" ")
                FileDate = FileParts(UBound(FileParts))
                FileDate = Replace(FileDate, "~", "/", 1, -1, CompareMethod.Text)
                ' CDate parses using the current culture; a last word that is not a date throws,
                ' and the outer Catch then ends the whole send before any folders are created.
                If CDate(FileDate) = objConfiguration.BillingDate Then
                    intInvoiceCount += 1
                End If
            Next

            Dim strFiles1() As IO.FileInfo
            Dim objDir1 As New System.IO.DirectoryInfo(Application.StartupPath & "\DelDoc\")
            ' Delivery documents are matched against the billing date by the same name rule as
            ' invoices.
            strFiles1 = objDir1.GetFiles("*.pdf")
            Dim fileInfo2 As System.IO.FileInfo
            For Each fileInfo2 In strFiles1
                strFileName = fileInfo2.Name
                If String.Equals(fileInfo2.Extension, ".pdf", StringComparison.OrdinalIgnoreCase) Then
                    strFileName = Replace(strFileName, ".pdf", "", 1, -1, CompareMethod.Text)
                End If
                Dim FileParts1() As String
                Dim FileDate1 As String
                FileParts1 = strFileName.Split(" ")
                FileDate1 = FileParts1(UBound(FileParts1))
                FileDate1 = Replace(FileDate1, "~", "/", 1, -1, CompareMethod.Text)
                If CDate(FileDate1) = objConfiguration.BillingDate Then
                    intInvoiceCount += 1
                End If
                Application.DoEvents()
                Me.Refresh()
            Next

            lblTransmitList.Text += ("Invoice and Delivery Document Report")
            ' One combined count covers both folders and is shown as a single line.
            lblTransmitList1.Text += Trim(intInvoiceCount) & vbCrLf
            intTotalRecords += intInvoiceCount
            intInvoiceCount = 0

            ' Nothing is sent when the tables and PDFs add up to zero; the form closes before any
            ' folder is created.
            If intTotalRecords = 0 Then
                MessageBox.Show("There are no records to process.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()
                Exit Sub
            End If

            ' The configured send and receive paths are trimmed before use; the alnovik paths are
            ' used as they stand.
            If Not System.IO.Directory.Exists(Trim(objConfiguration.LocalSendDirectory)) Then
                System.IO.Directory.CreateDirectory(Trim(objConfiguration.LocalSendDirectory))
            End If

            If Not System.IO.Directory.Exists(Trim(objConfiguration.LocalReceiveDirectory)) Then
                System.IO.Directory.CreateDirectory(Trim(objConfiguration.LocalReceiveDirectory))
            End If

            If Not System.IO.Directory.Exists(objConfiguration.alnovik_prgupdat) Then
                System.IO.Directory.CreateDirectory(objConfiguration.alnovik_prgupdat)
            End If

            If Not System.IO.Directory.Exists(objConfiguration.alnovik_psr) Then
                System.IO.Directory.CreateDirectory(objConfiguration.alnovik_psr)
            End If
            Application.DoEvents()
            Me.Refresh()
            If Not System.IO.Directory.Exists(objConfiguration.alnovik_commo) Then
                System.IO.Directory.CreateDirectory(objConfiguration.alnovik_commo)
            End If

            ' Only the Send path creates alnovik_resend.
            If Not System.IO.Directory.Exists(objConfiguration.alnovik_resend) Then
                System.IO.Directory.CreateDirectory(objConfiguration.alnovik_resend)
            End If

            ' The transmission-method notice runs only when the trimmed setting is "Y".
            If Trim(objConfiguration.UseDriveMapping) = "Y" Then
                NavMessage()
            End If

        Catch Exp As Exception
            ' Catches anything not handled above, including a bad date in a PDF name, and ends the
            ' send after logging.
            MessageBox.Show(Exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Transmit/Receive files: " & _
                        "Error Message:" & Exp.Message & _
                        "Error Description :" & Exp.StackTrace & _
                        " Line No: " & FindLineNumber(Exp))

        End Try
    End Sub

    ''' <summary>
    ''' Prepares a receive: it hides the count labels, fetches the receive data through the form's
    ''' own GetSendReceiveData, and creates the same folders as a send except alnovik_resend.
    ''' </summary>
    Public Sub Receive_From_Office()
        Try
            strProcessType = "Receive"

            lblTransmitList.Visible = False
            lblTransmitList1.Visible = False
            Me.Text = "Receive from Office"
            lblTransmitMessage.Text = "Receive from Office Process"

            WriteLog(Date.Now & ":  Transfer Type : Receive.")
            ' Unlike Send_To_Office, this goes through the form's GetSendReceiveData method rather
            ' than objclsFileTransfer, and no table counts are shown.
            Me.GetSendReceiveData("Receive")
            Application.DoEvents()
            Me.Refresh()
            ' The text is 32 characters, so Space(8) pads the label to 40.
            lblTransmitMessage.Text = Trim("Select Transmission Method......") & Space(40 - Len(Trim("Select Transmission Method......")))
            WriteLog(Date.Now & ":  Select Transmission Method......")

            ' Each folder is created only if missing, so repeated receives leave existing folders
            ' and their files in place.
            If Not System.IO.Directory.Exists(Trim(objConfiguration.LocalSendDirectory)) Then
                System.IO.Directory.CreateDirectory(Trim(objConfiguration.LocalSendDirectory))
            End If

            If Not System.IO.Directory.Exists(Trim(objConfiguration.LocalReceiveDirectory)) Then
                System.IO.Directory.CreateDirectory(Trim(objConfiguration.LocalReceiveDirectory))
            End If

            If Not System.IO.Directory.Exists(objConfiguration.alnovik_prgupdat) Then
                System.IO.Directory.CreateDirectory(objConfiguration.alnovik_prgupdat)
            End If

            If Not System.IO.Directory.Exists(objConfiguration.alnovik_psr) Then
                System.IO.Directory.CreateDirectory(objConfiguration.alnovik_psr)
            End If

            If Not System.IO.Directory.Exists(objConfiguration.alnovik_commo) Then
                System.IO.Directory.CreateDirectory(objConfiguration.alnovik_commo)
            End If

            If Trim(objConfiguration.UseDriveMapping) = "Y" Then
                NavMessage()
                Application.DoEvents()
                Me.Refresh()
            End If

        Catch Exp As Exception
            WriteLog("Transmit/Receive files: " & _
                   "Error Message:" & Exp.Message & _
                   "Error Description :" & Exp.StackTrace & _
                   " Line No: " & FindLineNumber(Exp))

            MessageBox.Show(Exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' A resend queries no data and creates no folders; it only sets the caption and message, hides
    ''' the count labels and shows the method notice.
    ''' </summary>
    Public Sub Resend_To_Office()
        Try
            strProcessType = "ReSend"
            Me.Text = "Re-transmit to Office"
            Application.DoEvents()
            Me.Refresh()
            ' Padded to 40 characters in the same way as in Receive_From_Office.
            lblTransmitMessage.Text = Trim("Select Transmission Method......") & Space(40 - Len(Trim("Select Transmission Method......")))
            WriteLog(Date.Now & ":  Transfer Type :  Re-Transmit.")
            lblTransmitList.Visible = False
            lblTransmitList1.Visible = False

            If Trim(objConfiguration.UseDriveMapping) = "Y" Then
                NavMessage()
            End If
            Application.DoEvents()
            Me.Refresh()
        Catch exp As Exception
            WriteLog("Transmit/Receive files: " & _
                   "Error Message:" & exp.Message & _
                   "Error Description :" & exp.StackTrace & _
                   " Line No: " & FindLineNumber(exp))

            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the transmission-method messages and repaints the form around them.
    ''' </summary>
    Private Sub NavMessage()
        Try
            ' The setting is checked again here, so a call made while drive mapping is off does
            ' nothing.
            If Trim(objConfiguration.UseDriveMapping) = "Y" Then
                Dim intCounter1 As Integer = 0
                Dim Info(3) As String
                Info(0) = "The Ram/Flash Card button will now ONLY transmit to a storage device such as a flash card."
                Info(1) = "The Modem button is exclusively for transmitting via a Local Area Network."
                Info(2) = "Click Ram/Flash Card button if you are using a card. Click Modem button if you are using a network."

                Application.DoEvents()
                Me.Refresh()

                ' This loop uses the class-level intLoop, so it overwrites the value left by
                ' Send_To_Office's table loop.
                For intLoop = 0 To intLoop + 2
                    If intLoop = 0 Then

                    Else

                    End If
                    intCounter1 += 1
                Next intLoop

                Application.DoEvents()
                Me.Refresh()
            End If
        Catch Exp As Exception
            MessageBox.Show(Exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Transmit/Receive files: " & _
                   "Error Message:" & Exp.Message & _
                   "Error Description :" & Exp.StackTrace & _
                   " Line No: " & FindLineNumber(Exp))
        End Try
    End Sub

    ''' <summary>
    ''' Points the receive directory at alnovik_psr when they differ, resets the update flags and
    ''' appends the billing date to strFileDate as six digits: year, month, day.
    ''' </summary>
    Public Sub SK()
        Try
            Application.DoEvents()
            Me.Refresh()
            ' Only the left side is upper-cased before comparing. When they differ, the receive
            ' directory is replaced by alnovik_psr, so the paths below always use that folder.
            If Not UCase(Trim(objConfiguration.LocalReceiveDirectory)) = objConfiguration.alnovik_psr Then
                objConfiguration.LocalReceiveDirectory = objConfiguration.alnovik_psr
            End If

            Dim objDir As New System.IO.DirectoryInfo(Trim(objConfiguration.LocalReceiveDirectory) & "\")
            Dim fileInfo As New System.IO.FileInfo(Trim(objConfiguration.LocalReceiveDirectory) & "\psrupdat.zip")
            ' Both flags are reset on every call, so any earlier value is lost.
            blnUpdateApp = False
            blnUseLocalFile = False

            ' Mid(...,3,2) takes the last two digits of a four-digit year.
            strFileDate = Trim(strFileDate) & Mid(Trim(Year(objConfiguration.BillingDate)), 3, 2)
            ' A one-digit month gets a leading zero, so month 3 adds "03" and month 11 adds "11";
            ' the day is padded the same way, giving six digits in all.
            If Len(Trim(Month(objConfiguration.BillingDate))) = 1 Then
                strFileDate = Trim(strFileDate) & "0" & Trim(Month(objConfiguration.BillingDate))
            Else
                strFileDate &= Trim(Month(objConfiguration.BillingDate))
            End If
            If Len(Trim(DateAndTime.Day(objConfiguration.BillingDate))) = 1 Then
                strFileDate = Trim(strFileDate) & "0" & Trim(DateAndTime.Day(objConfiguration.BillingDate))
            Else
                strFileDate &= Trim(DateAndTime.Day(objConfiguration.BillingDate))
            End If
            Application.DoEvents()
            Me.Refresh()
        Catch Exp As Exception
            Dim objEx As New System.Diagnostics.StackTrace(Exp, True)
            WriteLog("Transmit/Receive files: " & _
                   "Error Message:" & Exp.Message & _
                   "Error Description :" & Exp.StackTrace & _
                   " Line No: " & FindLineNumber(Exp))
            MessageBox.Show(Exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Waits intSleepSecs seconds by polling DateAndTime.Timer, the number of seconds since
    ''' midnight.
    ''' </summary>
    Private Sub CopySleep(ByVal intSleepSecs As Integer)
        Dim dblTimeStart As Double
        Try
            dblTimeStart = DateAndTime.Timer
            ' The form is repainted once before waiting; the loop itself does not call DoEvents,
            ' so the form does not repaint while it waits.
            Application.DoEvents()
            Me.Refresh()
            While (True)
                ' Timer goes back to 0 at midnight. If the start was 86399 and Timer now reads 1,
                ' the start becomes -1 and the elapsed time is 2 seconds, not negative.
                If DateAndTime.Timer < dblTimeStart Then
                    dblTimeStart -= 86400
                End If
                ' Returns only once the elapsed time is strictly greater than the requested
                ' seconds; until then the loop keeps polling Timer.
                If DateAndTime.Timer - dblTimeStart > intSleepSecs Then
                    Exit Sub
                End If
            End While
        Catch exp As Exception
            WriteLog("Transmit/Receive files: " & _
                    "Error Message:" & exp.Message & _
                    "Error Description :" & exp.StackTrace & _
                    " Line No: " & FindLineNumber(exp))

        End Try

    End Sub
End Class
