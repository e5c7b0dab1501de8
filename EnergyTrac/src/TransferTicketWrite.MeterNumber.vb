' Picks the meter number for a transfer ticket from the configured meter count and writes error
' entries to a daily log file. With no meters configured the number is empty, with one it is "1",
' and with two the user chooses from a lookup dialog built on dtMeterNo. WriteLog opens the day's
' log through OpenFile, appends an entry, then releases it through CloseFile. These three share
' fileStream and streamWriter, so they must run in that order. FindLineNumber supplies the line
' number placed in the logged error text.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI

Partial Public Class TransferTicketWrite
    Inherits _Base

    ''' <summary>
    ''' A configured meter count other than 0, 1 or 2 leaves strMeterNo as it was.
    ''' </summary>
    Private Sub GetMeterNo()

        Try
            If Startup.objConfiguration.NumberOfMeters = 0 Then
                strMeterNo = ""
            ElseIf Startup.objConfiguration.NumberOfMeters = 1 Then
                strMeterNo = "1"
            ElseIf Startup.objConfiguration.NumberOfMeters = 2 Then

                ' Columns are added only when missing, so repeated calls reuse the same table
                ' without duplicate-column errors.
                If Not dtMeterNo.Columns.Contains("MeterNo") Then
                    dtMeterNo.Columns.Add("MeterNo")
                End If
                If Not dtMeterNo.Columns.Contains("Display-MeterNo") Then
                    dtMeterNo.Columns.Add("Display-MeterNo")
                End If

                If Not IsNothing(dtMeterNo) Then
                    ' Old rows are cleared so each call shows exactly the two meter choices.
                    dtMeterNo.Rows.Clear()
                End If
                Dim drNew As DataRow = Nothing
                drNew = dtMeterNo.NewRow

                Dim drNew1 As DataRow = Nothing
                drNew1 = dtMeterNo.NewRow

                drNew("MeterNo") = "1"
                drNew("Display-MeterNo") = "1" & " - " & "Gasoline"
                dtMeterNo.Rows.Add(drNew)

                drNew1("MeterNo") = "2"
                drNew1("Display-MeterNo") = "2" & " - " & "Distillate"
                dtMeterNo.Rows.Add(drNew1)

                Dim lookupDialog As New Lookup
                With lookupDialog
                    .DisplayMember = "Display-MeterNo"
                    .ValueMember = "MeterNo"
                    .ColumnCaption = "Meter Number"
                    .FormText = "Meter Number Selection"
                    .MultiSelectionMode = False
                    .LookupDataTable = dtMeterNo
                End With

                ' The dialog reopens until the configuration reports a selection, so closing it
                ' without choosing does not leave the meter unset by accident.
                While True
                    lookupDialog.MultiSelectionMode = False
                    lookupDialog.ShowDialog()

                    If Startup.objConfiguration.ListItemSelected Then
                        ' A returned value other than "1" or "2" still ends the loop but leaves
                        ' strMeterNo unchanged.
                        Dim strVal As String = UCase(Startup.objConfiguration.ListReturnValue)
                        If strVal = "1" Then
                            strMeterNo = "1"
                        ElseIf strVal = "2" Then
                            strMeterNo = "2"
                        End If
                        Exit While
                    End If
                End While

                If Not IsNothing(lookupDialog) Then
                    lookupDialog.Dispose()
                End If
            End If
        Catch ex As Exception
            ' Any failure is logged rather than shown, and the meter number keeps whatever value
            ' it had.
            WriteLog("Line Flush/Transfer Ticket : " & _
                                "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace() & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    Public Sub OpenFile()
        Dim strFileName As String
        Try
            If Not IO.Directory.Exists(Application.StartupPath & "\ETLogs") Then
                IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' Slashes in the short date become underscores so the date can form a file name,
            ' giving one log file per day.
            strFileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim(), "/", "_") & ".log"
            ' An existing day's log is appended to, so earlier entries are kept.
            If IO.File.Exists(strFileName) Then
                fileStream = New IO.FileStream(strFileName, IO.FileMode.Append, IO.FileAccess.Write)
            Else
                fileStream = New IO.FileStream(strFileName, IO.FileMode.Create, IO.FileAccess.Write)
            End If
            streamWriter = New IO.StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            ' Each entry is prefixed with the current date and time in the current culture's
            ' format and followed by a separator line.
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub CloseFile()
        Try
            ' Closing the writer first flushes its buffered text before the underlying stream is
            ' closed.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim st As New System.Diagnostics.StackTrace(ex1, True)
            ' The last frame of an exception's trace is the method that caught it, so the number
            ' points into that method; it is 0 when no debug symbols are available.
            Dim sf As System.Diagnostics.StackFrame = st.GetFrame(st.FrameCount - 1)
            Dim line As Integer = sf.GetFileLineNumber
            Return Convert.ToString(line)
        Catch ex As Exception
            ' An empty trace makes GetFrame return Nothing, and the resulting error lands here.
            Return "Line Number not found."
        End Try
    End Function
End Class
