' Exports the vehicle inspection report to PDF, prints it, and records failures in a daily log
' file. PrintPdf runs only when DevExpress reporting is enabled. It writes two PDF files, prints
' the configured number of copies and then disposes the report. WriteLog calls OpenFile and
' CloseFile around each entry, and all three share the class's fileStream and streamWriter fields,
' so OpenFile must run before anything is written or closed. FindLineNumber supplies the line
' number shown in each logged error.
Imports RenroRia
Imports System.IO.Ports
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.Utils
Imports System.IO
Imports System.IO.StringReader
Imports System.Drawing
Imports System.Drawing.Imaging
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.Data.SqlClient
Imports System.Management
Imports DevExpress.XtraPrinting
Partial Public Class PerformVehicleInspection
    Inherits _Base

    Private Sub PrintPdf()
        Try
            ' The folder must exist before the second ExportToPdf writes into it.
            If (Not System.IO.Directory.Exists(Application.StartupPath & "\VehInspection")) Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\VehInspection")
            End If
            If Startup.objConfiguration.DevExpressReports = "Y" Then
                Dim ord As New PerformVehicleInspectionReport
                Try
                ' This fixed file is overwritten on every print, while the dated copy below is
                ' kept per billing date.
                Dim ps1 As String = Application.StartupPath & "\invoice.pdf"
                ' Slashes in the short date are replaced with "~" because "/" is not allowed in a
                ' file name.
                Dim ps2 As String = Application.StartupPath & "\VehInspection\" & Startup.objConfiguration.ValidateFileName("Vehicle Inspection" & Space(1) & Replace(Startup.objConfiguration.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".pdf")
                ' These options are set before either export so that both PDFs are compressed the
                ' same way.
                With ord.ExportOptions.Pdf
                    .Compressed = True
                    .ImageQuality = PdfJpegImageQuality.Low
                    .NeverEmbeddedFonts = "Tahoma;Courier New"
                    .DocumentOptions.Application = "Energy Trac"
                End With
                ord.ExportToPdf(ps1)
                ord.ExportToPdf(ps2)
                ord.ShowPrintStatusDialog = False
                ord.PrintingSystem.ShowMarginsWarning = False
                ' A blank or "1" setting gives one print. For "3", the loop runs 1 To 2, which
                ' gives two prints, and the print after the loop makes three.
                If Not Startup.objConfiguration.NoOfCopyVehicleInspection.Trim = "" Then
                    If Not Startup.objConfiguration.NoOfCopyVehicleInspection.Trim = "1" Then
                        For i As Integer = 1 To Startup.objConfiguration.NoOfCopyVehicleInspection - 1
                            ord.Print(Startup.objConfiguration.PrinterName)
                        Next
                    End If
                End If
                ord.Print(Startup.objConfiguration.PrinterName)

                Finally
                ' Runs even when export or printing throws, and the outer Catch then shows the
                ' message and logs the error.
                If Not ord Is Nothing Then
                    ord.Dispose()
                End If
                End Try
            End If
        Catch ex As Exception
            MessageBox.Show("There was an error printing report. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

#Region "   Error Logging of application"
    Public Sub OpenFile()
        Try
            Dim strFileName As String
            If (Not System.IO.Directory.Exists(Application.StartupPath & "\ETLogs")) Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' One log file per day, with slashes in the date turned into underscores so the name
            ' is valid.
            strFileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim(), "/", "_") & ".log"

            ' If the file exists, Append adds to that day's log instead of replacing it.
            If (System.IO.File.Exists(strFileName)) Then
                fileStream = New FileStream(strFileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(strFileName, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)

        Catch Ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            ' Each entry starts with a timestamp and ends with a dashed separator line.
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch Ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Public Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch Ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim trace = New StackTrace(ex1, True)
            ' Takes the last frame, the outermost method the exception passed through.
            ' GetFileLineNumber returns 0 when debug symbols are unavailable.
            Dim frame As StackFrame = trace.GetFrame(trace.FrameCount - 1)
            Dim iLine As Integer = frame.GetFileLineNumber()
            Return Convert.ToString(iLine)
        Catch ex As Exception
            ' Any failure to read the trace falls back to this text, so logging is not
            ' interrupted.
            Return "Line Number not found."
        End Try
    End Function
#End Region

End Class
