' Rebuilds a driver's daily sales journal for a date the user enters, regenerating up to three
' printouts (gallons, sales and receipts) from data returned by Startup.objConfiguration. When the
' form is shown, SalesRebuild asks for the date and checks it, then PrintSalesJournal loads each
' section into a DataSet. Each section is then written to the shared invoice.prn file with page
' breaks, optionally sent to a printer or meter, archived, and copied into dated output files.
' CreateZIFile appends the sales and receipts printouts to one combined file and copies that file
' onward. Errors are shown to the user and added to a daily log through WriteLog, which opens and
' closes the shared log stream for every entry.
Imports System
Imports System.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Diagnostics
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports System.Management
Imports System.Windows.Forms
Imports System.IO
Imports RenroRia

''' <summary>
''' The form-level datasets are disposed when the form closes. The rebuild itself keeps its data in
''' locals of PrintSalesJournal. The two Shared stream fields are the only state shared with other
''' instances of the form.
''' </summary>
Public Class RebuildSalesJournal

    ''' <summary>
    ''' Shared by every instance of the form. OpenFile assigns a new stream and writer for each log
    ''' entry and CloseFile closes both, so these fields are only usable between those two calls.
    ''' </summary>
    Public Shared fileStream As System.IO.FileStream
    Public Shared streamWriter As System.IO.StreamWriter

    ''' <summary>
    ''' Disposed in FormClosing together with dsSendReceive; the rebuild path builds its own
    ''' separate DataSet on each call.
    ''' </summary>
    Dim dsReprint As New DataSet
    Dim intLoop As Integer
    Dim strHour As String
    Dim strMin As String
    Dim strReprintType As String
    Dim strAppPath As String
    Dim dsSendReceive As New DataSet
    Dim strMonth As String

    ''' <summary>
    ''' Releases the form-level datasets when the form closes. Each one is checked for Nothing
    ''' before Dispose is called.
    ''' </summary>
    Private Sub RebuildSalesJournal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Not dsReprint Is Nothing Then
                dsReprint.Dispose()
            End If

            If Not dsSendReceive Is Nothing Then
                dsSendReceive.Dispose()
            End If

        Catch ex As Exception
            ' Log entries join the message, the stack trace and the line number reported by
            ' FindLineNumber. This handler only logs, so the form still closes.
            Me.WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Esc and F1 act as shortcuts for the Close and Help bar buttons only when the configuration
    ''' enables shortcut keys, matching the caption prefixes added in RebuildSalesJournal_Load.
    ''' </summary>
    Private Sub RebuildSalesJournal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If Startup.objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.Escape Then
                    ' PerformClick raises btnClose.ItemClick, so the shortcut takes the same path
                    ' as clicking the button.
                    btnClose.PerformClick()
                End If

                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
 

    ''' <summary>
    ''' Shown fires after the form is first displayed, so the date prompt and the rebuild start with
    ''' the form already visible behind them.
    ''' </summary>
    Private Sub RebuildSalesJournal_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Call SalesRebuild()
    End Sub

    ''' <summary>
    ''' Drives one rebuild. It loops until the user gives a date whose year lies from 1990 to the
    ''' current year, or agrees to cancel, then hands that date to PrintSalesJournal. Any error is
    ''' shown and logged rather than raised to the caller.
    ''' </summary>
    Public Sub SalesRebuild()

        Dim dtReprintDate As DateTime
        Dim dRebuildDate As String = ""

        Try


            strReprintType = "SalesJournal"

            ' Repeats the prompt until the input is accepted or the user confirms cancelling. A
            ' rejected year, a blank entry, an unparsable entry or Cancel all lead back here.
            While True
                ' PayType is set True only for the length of this prompt and is reset right after
                ' it.
                Startup.objConfiguration.PayType = True
                ' The code reads dRebuildDate after this call as the text the user typed.
                MessageBox.Show("Enter the date you want to rebuild as MM/DD/YYYY.", "Information", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, True, dRebuildDate, FormatType.Numeric, "n0", "")
                Startup.objConfiguration.PayType = False

                ' The entry must be non-Nothing, non-blank after trimming, and parsable by IsDate.
                ' For example, text with month 13 fails IsDate and goes to the cancel question
                ' below instead of the year check.
                If (Not (dRebuildDate Is Nothing) And Trim(dRebuildDate) <> "" And IsDate((dRebuildDate))) Then
                    ' Accepts years 1990 through the current year inclusive, and a later day
                    ' within the current year still passes. A year before 1990 or after the
                    ' current one shows the range error, and the loop prompts again.
                    If Year(CDate(dRebuildDate)) < 1990 Or Year(CDate(dRebuildDate)) > Year(Now) Then
                        MessageBox.Show("The year is out of range. Please try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                    Else
                        Exit While
                    End If
                Else
                    ' Answering No keeps the loop going; Yes leaves without rebuilding and only
                    ' updates the status label.
                    If MessageBox.Show("The date field is blank, not a valid date, you clicked Cancel. Would you like to cancel the rebuild?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                        lblSalesJournalMessage.Text = "Click on Close button To Exit..."
                        Return
                    End If
                End If
            End While

            ' This conversion cannot fail, because the loop only exits after IsDate accepted the
            ' same text.
            dtReprintDate = CDate(Trim(dRebuildDate))

            lblSalesJournalMessage.Text = "Attempting to re-create Sales Journal for " & Trim(dRebuildDate) & ". Please wait....."

            ' PrintSalesJournal reports its own failures and may return early with Exit Sub;
            ' control comes back here either way.
            PrintSalesJournal(dtReprintDate)


            ' Restores the pointer after PrintSalesJournal, which switches to the wait cursor only
            ' when the user chooses to re-print. This line also runs when that method leaves
            ' early.
            Me.Cursor = Cursors.Default


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Regenerates the three journal sections for dtReportDate in a fixed order: gallons, sales,
    ''' receipts. Each section is loaded into dsPpint by a configuration method, written to
    ''' invoice.prn, optionally printed, archived, and copied to its dated file before the next
    ''' section deletes and recreates invoice.prn. A load failure in any section shows a message and
    ''' ends the method, so the later sections are not produced.
    ''' </summary>
    Private Sub PrintSalesJournal(ByVal dtReportDate As DateTime)

        Dim strLine As String = ""
        Dim intCounter As Integer = 1
        Dim r As Integer
        Dim bPageJust3 As Boolean = False
        Dim strJulianDate As String = ""
        Dim strCurDate As String
        Dim strCurTime As String
        ' Output folder for the dated files. Paths below join it directly to the file name with no
        ' separator, so it must already end with one for the files to land inside it.
        Dim strCoopPSR As String = Startup.objConfiguration.alnovik_psr
        Dim bKlenzoilKansas As Boolean = False
        Dim dsPpint As New DataSet
        ' Becomes True when the user agrees to re-print. It decides whether each finished section
        ' is sent to the printer or meter, while archiving and file copies happen either way.
        Dim isPrnFileCopied As Boolean = False
        Dim strPrinterName As String = ""
        Dim sw As StreamWriter

        Try
            strPrinterName = Startup.objConfiguration.PrinterName

            If MessageBox.Show("Do you want to re-print this sales journal?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                isPrnFileCopied = True
                Me.Cursor = Cursors.WaitCursor
            End If

            ' Builds a YYMMDD stamp used in every dated file name: the last two digits of the
            ' four-digit year, then the month and the day, each padded to two digits. For month 3
            ' and day 7 of a year ending in 24, the stamp grows from 24 to 2403 to 240307.
            strJulianDate = Trim(strJulianDate) & (Mid(Trim(CStr(Year(dtReportDate))), 3, 2))

            If Len(Trim(CStr(Month(dtReportDate)))) = 1 Then
                strJulianDate = Trim(strJulianDate) & "0" & Trim(CStr(Month(dtReportDate)))
            Else
                strJulianDate = strJulianDate & Trim(CStr(Month(dtReportDate)))
            End If

            If Len(Trim(CStr(DateAndTime.Day(dtReportDate)))) = 1 Then
                strJulianDate = Trim(strJulianDate) & "0" & Trim(CStr(DateAndTime.Day(dtReportDate)))
            Else
                strJulianDate = strJulianDate & Trim(CStr(DateAndTime.Day(dtReportDate)))
            End If

            ' Creates the output folder if it is absent, so the later copies and CreateZIFile's
            ' append have somewhere to write.
            If Not System.IO.Directory.Exists(strCoopPSR) Then
                System.IO.Directory.CreateDirectory(strCoopPSR)
            End If

            ' Clears any earlier ZI, GL and PA files for this date and driver. CreateZIFile only
            ' ever appends to the ZI file, so without this delete a rebuild would add to the
            ' previous run's contents.
            If System.IO.File.Exists(Trim(strCoopPSR) & Trim(strJulianDate) & "ZI." & Trim(Startup.objConfiguration.DriverID)) Then
                System.IO.File.Delete(Trim(strCoopPSR) & Trim(strJulianDate) & "ZI." & Trim(Startup.objConfiguration.DriverID))
            End If

            If System.IO.File.Exists(Trim(strCoopPSR) & Trim(strJulianDate) & "GL." & Trim(Startup.objConfiguration.DriverID)) Then
                System.IO.File.Delete(Trim(strCoopPSR) & Trim(strJulianDate) & "GL." & Trim(Startup.objConfiguration.DriverID))
            End If

            If System.IO.File.Exists(Trim(strCoopPSR) & Trim(strJulianDate) & "PA." & Trim(Startup.objConfiguration.DriverID)) Then
                System.IO.File.Delete(Trim(strCoopPSR) & Trim(strJulianDate) & "PA." & Trim(Startup.objConfiguration.DriverID))
            End If


            If (dsPpint.Tables.Contains("tblSalesJournalGalPrintDetail")) Then
                dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows.Clear()
            End If

            ' The current hour and minute are each padded to two digits and joined below as HH:MM,
            ' so 9:05 becomes 09:05. strCurDate holds the hour and strCurTime holds the minute.
            If Len(Trim(CStr(Date.Now.Hour))) = 1 Then
                strCurDate = "0" & Trim(CStr(Date.Now.Hour))
            Else
                strCurDate = Trim(CStr(Date.Now.Hour))
            End If

            If Len(Trim(CStr(Date.Now.Minute))) = 1 Then
                strCurTime = "0" & Trim(CStr(Date.Now.Minute))
            Else
                strCurTime = Trim(CStr(Date.Now.Minute))
            End If

            Dim strPreparerID As String = Startup.objConfiguration.DriverID
            ' Driver ID and driver name separated by one space; this is passed to the load methods
            ' alongside the preparer ID.
            Dim strVar As String = Trim(Startup.objConfiguration.DriverID) & " " & Trim(Startup.objConfiguration.DriverName)

            Dim strCoopName As String
            Dim strCoopAddr1 As String
            Dim strCoopAddr2 As String

            ' The company name and address lines are passed to the loads only when PrintCoopName
            ' is Y; otherwise blanks are passed.
            If Startup.objConfiguration.PrintCoopName = "Y" Then
                strCoopName = Startup.objConfiguration.prptCoopName
                strCoopAddr1 = Startup.objConfiguration.prptCoopAdr1
                strCoopAddr2 = Startup.objConfiguration.prptCoopAdr2
            Else
                strCoopName = ""
                strCoopAddr1 = ""
                strCoopAddr2 = ""
            End If

            Dim strCurTime1 As String = Trim(strCurDate) & ":" & Trim(strCurTime)

            Dim dtReport_Date As DateTime = dtReportDate
            ' These values start at today's date, zero, or configuration values, and the same
            ' variables are passed into every load call below.
            Dim dtMaxBillingDate As DateTime = Date.Today
            ' The gallons load receives intMapSetId as an integer, while the sales and receipts
            ' loads receive only whether it is nonzero.
            Dim intMapSetId As Integer = 0
            Dim decTractorFuelGal As Decimal = 0
            Dim decOtherFuelGal As Decimal = 0
            Dim decCashAmt As Decimal = 0
            Dim decChecksAmt As Decimal = 0
            Dim decVISAAmt As Decimal = 0
            Dim decMccAmt As Decimal = 0
            Dim decTankWagonAmt As Decimal = 0
            Dim decOtherAmt As Decimal = 0
            Dim decOthersAmt As Decimal = 0
            Dim strHostType As String = Startup.objConfiguration.HostType

            Try

                ' On a False return, strLine carries the error text, which is rethrown so the
                ' Catch below shows and logs it.
                If Not Startup.objConfiguration.GetSalesJournalGalPrintRebuild(strCoopName, strCoopAddr1, strCoopAddr2, dtReport_Date, strCurTime1, strVar, strPreparerID, decTractorFuelGal, decOtherFuelGal, decCashAmt, decChecksAmt, decVISAAmt, decMccAmt, decTankWagonAmt, decOtherAmt, decOthersAmt, dtMaxBillingDate, strHostType, intMapSetId, dsPpint, strLine) Then
                    Throw New Exception(strLine)
                End If

            Catch ex As Exception
                MessageBox.Show("An error has occurred selecting the sales journal (Gallons) print data. " & (ex.Message), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                ' Leaving here skips the sales and receipts sections as well as the final ZI
                ' archive.
                Exit Sub

            End Try

            ' The gallons section is written only when the load produced the detail table with at
            ' least one row. Otherwise it is skipped silently, with no GL file and no message.
            If (dsPpint.Tables.Contains("tblSalesJournalGalPrintDetail")) Then
                If dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows.Count > 0 Then

                    ' invoice.prn in the startup folder is the single working file for all three
                    ' sections. It is deleted and recreated so that each section starts from an
                    ' empty file.
                    If Not System.IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\invoice.prn") Then
                        sw = System.IO.File.CreateText(System.Windows.Forms.Application.StartupPath + "\invoice.prn")
                    Else
                        System.IO.File.Delete(System.Windows.Forms.Application.StartupPath + "\invoice.prn")
                        sw = System.IO.File.CreateText(System.Windows.Forms.Application.StartupPath + "\invoice.prn")
                    End If

                    intCounter = 1

                    ' Two control bytes are written before any text, and every section file starts
                    ' with the same pair.
                    sw.Write(Chr(29) & Chr(15))

                    ' Header fields come only from the first row of the detail table; the other
                    ' rows supply only DetailLine.
                    sw.WriteLine(dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows(0).Item("CoopName"))

                    sw.WriteLine(dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows(0).Item("CoopAddr1"))

                    sw.WriteLine(dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows(0).Item("CoopAddr2"))

                    sw.WriteLine("")

                    ' Centers the title on a 132-column line: the pad is 66 minus half the text
                    ' length, with CInt rounding halves to even. "AND SALES JOURNAL" has 17
                    ' characters, so 8.5 rounds to 8 and gives 58 spaces. "(GALLONS)" has 9
                    ' characters, so 4.5 rounds to 4 and gives 62 spaces.
                    sw.WriteLine(Space(66 - CInt(Len(Trim("PETROLEUM SALES REPRESENTATIVE'S DAILY REPORT")) / 2)) & "PETROLEUM SALES REPRESENTATIVE'S DAILY REPORT")

                    sw.WriteLine(Space(66 - CInt(Len(Trim("AND SALES JOURNAL")) / 2)) & "AND SALES JOURNAL")

                    sw.WriteLine(Space(66 - CInt(Len(Trim("(GALLONS)")) / 2)) & "(GALLONS)")

                    sw.WriteLine("")

                    sw.WriteLine("Driver: " & dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows(0).Item("Driver"))

                    ' Right-aligns the date so the line ends at column 130. The pad is 130 minus
                    ' the length of the label plus the value, so a 10-character date gives 130 -
                    ' 16 = 114 spaces. The variable r is reused as the row index below.
                    r = 130 - Len("Date: " & dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows(0).Item("BillingDate"))

                    sw.WriteLine(Space(r) & "Date: " & dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows(0).Item("BillingDate"))

                    r = 130 - Len("Time: " & dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows(0).Item("BillingTime"))

                    sw.WriteLine(Space(r) & "Time: " & dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows(0).Item("BillingTime"))

                    sw.WriteLine("")
                    sw.WriteLine("")

                    ' Counts the header as 14 lines, so the page counter stands at 15 before the
                    ' first detail line.
                    intCounter = intCounter + 14


                    For r = 0 To dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows.Count - 1

                        ' A null DetailLine becomes a blank line, so the line count and page
                        ' breaks still advance. Non-null lines are cut to their first 130
                        ' characters.
                        If Not IsDBNull(dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows(r).Item("DetailLine")) Then
                            sw.WriteLine(Mid(dsPpint.Tables("tblSalesJournalGalPrintDetail").Rows(r).Item("DetailLine"), 1, 130))
                        Else
                            sw.WriteLine("")
                        End If

                        ' Checks for a page break after each detail line. Starting from 15, the
                        ' counter passes 55 on the 42nd detail line, which is followed by a form
                        ' feed and five blank lines. The counter then restarts at 5 and is
                        ' incremented to 6, so each later page takes 51 detail lines before the
                        ' next break.
                        If intCounter > 55 Then
                            sw.Write(Chr(12))

                            sw.WriteLine("")
                            sw.WriteLine("")
                            sw.WriteLine("")
                            sw.WriteLine("")
                            sw.WriteLine("")

                            intCounter = 5
                        End If
                        intCounter = intCounter + 1
                    Next


                    ' A closing form feed ends the last page, then a Ctrl-Z character is written.
                    ' The file must be closed before it is printed, archived or copied below.
                    sw.WriteLine(Chr(12))

                    sw.Write(Chr(26))
                    sw.Close()

                    If isPrnFileCopied Then
                        ' A MeterType of 2 sends the file through the meter interface with the
                        ' configured extra character; any other value sends it raw to the
                        ' configured printer.
                        If Startup.objConfiguration.MeterType <> 2 Then
                            clsRawPrint.SendFileToPrinter(strPrinterName, Application.StartupPath & "\invoice.prn")
                        Else
                            clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", Startup.objConfiguration.PrintExtraLCCharacter.Trim)
                        End If
                    End If

                    ' The file is archived on every run, printed or not, under a name such as "SJ
                    ' Gallons " plus the short date with every slash replaced by a tilde, because
                    ' a slash cannot appear in a file name.
                    Startup.objConfiguration.PrintArchive(System.Windows.Forms.Application.StartupPath + "\invoice.prn", "RE-PRINT", "SalesJournal", "SJ Gallons" & Space(1) & Replace(dtReportDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".prn")


                    If System.IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\invoice.prn") Then
                        ' The gallons printout becomes the GL file for this date and driver,
                        ' overwriting any existing one. Gallons is the only section not appended
                        ' to the ZI file.
                        System.IO.File.Copy(System.Windows.Forms.Application.StartupPath + "\invoice.prn", Startup.objConfiguration.alnovik_psr & Trim(strJulianDate) & "GL." & Trim(Startup.objConfiguration.DriverID), True)
                    End If

                    bKlenzoilKansas = True
                End If
            End If

            intCounter = 1

        
            Try

                ' A PrintSalesJournalGrid value of L selects the print-style load, and any other
                ' value selects the grid-style load. Either way, the code afterwards reads
                ' tblSalesJournalSalesPrintDetail from the same dsPpint.
                If Startup.objConfiguration.PrintSalesJournalGrid = "L" Then
                    If Not Startup.objConfiguration.GetSalesJournalSalesPrintRebuild(strCoopName, strCoopAddr1, strCoopAddr2, dtReport_Date, strCurTime1, strVar, strPreparerID, decTractorFuelGal, decOtherFuelGal, decCashAmt, decChecksAmt, decVISAAmt, decMccAmt, decTankWagonAmt, decOtherAmt, decOthersAmt, dtMaxBillingDate, strHostType, intMapSetId <> 0, dsPpint, strLine) Then
                        Throw New Exception(strLine)
                    End If
                Else
                    If Not Startup.objConfiguration.GetSalesJournalSalesGridRebuild(strCoopName, strCoopAddr1, strCoopAddr2, dtReport_Date, strCurTime1, strVar, strPreparerID, decTractorFuelGal, decOtherFuelGal, decCashAmt, decChecksAmt, decVISAAmt, decMccAmt, decTankWagonAmt, decOtherAmt, decOthersAmt, dtMaxBillingDate, strHostType, intMapSetId <> 0, dsPpint, strLine) Then
                        Throw New Exception(strLine)
                    End If
                End If

            Catch ex As Exception
                MessageBox.Show("An error has occurred selecting the sales journal (Sales) print data. " & (ex.Message), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                ' As with gallons, a load failure ends the method, so receipts and the ZI archive
                ' are skipped. Gallons output already written stays in place.
                Exit Sub

            End Try

            ' Unlike gallons, an absent or empty sales table shows a no-data warning, yet the
            ' method still continues to the receipts section.
            If dsPpint.Tables.Contains("tblSalesJournalSalesPrintDetail") Then
                If dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows.Count > 0 Then
                    If Not System.IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\invoice.prn") Then
                        sw = System.IO.File.CreateText(System.Windows.Forms.Application.StartupPath + "\invoice.prn")
                    Else
                        System.IO.File.Delete(System.Windows.Forms.Application.StartupPath + "\invoice.prn")
                        sw = System.IO.File.CreateText(System.Windows.Forms.Application.StartupPath + "\invoice.prn")
                    End If

                    sw.Write(Chr(29) & Chr(15))

                    intCounter = 1

                    ' The first header line puts the company name at the left and the version text
                    ' ending at column 130. With a 20-character name and a 12-character version
                    ' text, r = 130 - 20 - 12 = 98 spaces.
                    r = 130 - Len(Trim(CStr(dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(0).Item("CoopName"))))
                    r = r - Len("Ver #: " & Trim(Startup.objConfiguration.VersionNumber))
                    sw.WriteLine(Trim(CStr(dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(0).Item("CoopName"))) & Space(r) & "Ver #: " & Trim(Startup.objConfiguration.VersionNumber))

                    sw.WriteLine(dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(0).Item("CoopAddr1"))

                    sw.WriteLine(dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(0).Item("CoopAddr2"))

                    sw.WriteLine("")

                    sw.WriteLine(Space(66 - CInt(Len(Trim("PETROLEUM SALES REPRESENTATIVE'S DAILY REPORT")) / 2)) & "PETROLEUM SALES REPRESENTATIVE'S DAILY REPORT")

                    sw.WriteLine(Space(66 - CInt(Len(Trim("AND SALES JOURNAL")) / 2)) & "AND SALES JOURNAL")

                    sw.WriteLine(Space(66 - CInt(Len(Trim("(SALES)")) / 2)) & "(SALES)")

                    sw.WriteLine("")

                    sw.WriteLine("Driver: " & dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(0).Item("Driver"))

                    r = 130 - Len("Date: " & dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(0).Item("BillingDate"))

                    sw.WriteLine(Space(r) & "Date: " & dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(0).Item("BillingDate"))

                    r = 130 - Len("Time: " & dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(0).Item("BillingTime"))

                    sw.WriteLine(Space(r) & "Time: " & dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(0).Item("BillingTime"))

                    sw.WriteLine("")
                    sw.WriteLine("")

                    intCounter = intCounter + 14


                    For r = 0 To dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows.Count - 1

                        If Not IsDBNull(dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(r).Item("DetailLine")) Then
                            ' Sales detail lines are cut at 132 characters, two more than in the
                            ' gallons and receipts sections.
                            sw.WriteLine(Mid(dsPpint.Tables("tblSalesJournalSalesPrintDetail").Rows(r).Item("DetailLine"), 1, 132))
                        Else
                            sw.WriteLine("")
                        End If

                        If intCounter > 55 Then
                            sw.Write(Chr(12))

                            sw.WriteLine("")
                            sw.WriteLine("")
                            sw.WriteLine("")
                            sw.WriteLine("")
                            sw.WriteLine("")

                            intCounter = 5
                        End If
                        intCounter = intCounter + 1
                    Next


                    sw.WriteLine(Chr(12))

                    sw.Write(Chr(26))
                    sw.Close()

                    If isPrnFileCopied Then
                        If Startup.objConfiguration.MeterType <> 2 Then
                            clsRawPrint.SendFileToPrinter(strPrinterName, Application.StartupPath & "\invoice.prn")
                        Else
                            clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", Startup.objConfiguration.PrintExtraLCCharacter.Trim)
                        End If
                    End If

                    Startup.objConfiguration.PrintArchive(System.Windows.Forms.Application.StartupPath + "\invoice.prn", "RE-PRINT", "SalesJournal", "SJ Sales" & Space(1) & Replace(dtReportDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".prn")

                    ' Appends this sales printout to the ZI file. This must run before the
                    ' receipts section replaces invoice.prn.
                    CreateZIFile(System.Windows.Forms.Application.StartupPath + "\invoice.prn", dtReportDate)

                Else

                    MessageBox.Show("No data was returned for " & Trim(CStr(dtReportDate)) & ". Please try another date.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    lblSalesJournalMessage.Text = "Press Close To Exit..."
                End If
            Else
                MessageBox.Show("No data was returned for " & Trim(CStr(dtReportDate)) & ". Please try another date.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                lblSalesJournalMessage.Text = "Press Close To Exit..."
            End If


            Try

                ' Receipts are loaded after the sales section whether or not sales produced data.
                If Not Startup.objConfiguration.GetSalesJournalReceiptPrintRebuild(strCoopName, strCoopAddr1, strCoopAddr2, dtReport_Date, strCurTime1, strVar, strPreparerID, decTractorFuelGal, decOtherFuelGal, decCashAmt, decChecksAmt, decVISAAmt, decMccAmt, decTankWagonAmt, decOtherAmt, decOthersAmt, dtMaxBillingDate, strHostType, intMapSetId <> 0, dsPpint, strLine) Then
                    Throw New Exception(strLine)
                End If

            Catch ex As Exception
                MessageBox.Show("An error has occurred selecting the sales journal (Receipts) print data. " & (ex.Message), "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                Exit Sub

            End Try


            ' An absent or empty receipts table is skipped with no message, which leaves the ZI
            ' file with the sales part only, if there is one.
            If (dsPpint.Tables.Contains("tblSalesJournalReceiptPrintDetail")) Then
                If dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows.Count > 0 Then
                    If Not System.IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\invoice.prn") Then
                        sw = System.IO.File.CreateText(System.Windows.Forms.Application.StartupPath + "\invoice.prn")
                    Else
                        System.IO.File.Delete(System.Windows.Forms.Application.StartupPath + "\invoice.prn")
                        sw = System.IO.File.CreateText(System.Windows.Forms.Application.StartupPath + "\invoice.prn")
                    End If

                    sw.Write(Chr(29) & Chr(15))

                    intCounter = 1

                    sw.WriteLine(dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows(0).Item("CoopName"))

                    sw.WriteLine(dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows(0).Item("CoopAddr1"))

                    sw.WriteLine(dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows(0).Item("CoopAddr2"))

                    sw.WriteLine("")

                    sw.WriteLine(Space(66 - CInt(Len(Trim("PETROLEUM SALES REPRESENTATIVE'S DAILY REPORT")) / 2)) & "PETROLEUM SALES REPRESENTATIVE'S DAILY REPORT")

                    sw.WriteLine(Space(66 - CInt(Len(Trim("AND SALES JOURNAL")) / 2)) & "AND SALES JOURNAL")

                    sw.WriteLine(Space(66 - CInt(Len(Trim("(RECEIPTS)")) / 2)) & "(RECEIPTS)")

                    sw.WriteLine("")

                    sw.WriteLine("Driver: " & dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows(0).Item("Driver"))

                    r = 130 - Len("Date: " & dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows(0).Item("BillingDate"))

                    sw.WriteLine(Space(r) & "Date: " & dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows(0).Item("BillingDate"))

                    r = 130 - Len("Time: " & dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows(0).Item("BillingTime"))

                    sw.WriteLine(Space(r) & "Time: " & dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows(0).Item("BillingTime"))

                    sw.WriteLine("")
                    sw.WriteLine("")

                    intCounter = intCounter + 14


                    For r = 0 To dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows.Count - 1

                        If Not IsDBNull(dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows(r).Item("DetailLine")) Then
                            sw.WriteLine(Mid(dsPpint.Tables("tblSalesJournalReceiptPrintDetail").Rows(r).Item("DetailLine"), 1, 130))
                        Else
                            sw.WriteLine("")
                        End If

                        If intCounter > 55 Then
                            sw.Write(Chr(12))

                            sw.WriteLine("")
                            sw.WriteLine("")
                            sw.WriteLine("")
                            sw.WriteLine("")
                            sw.WriteLine("")

                            intCounter = 5
                        End If
                        intCounter = intCounter + 1
                    Next


                    sw.WriteLine(Chr(12))

                    sw.Write(Chr(26))
                    sw.Close()

                    If isPrnFileCopied Then
                        If Startup.objConfiguration.MeterType <> 2 Then
                            clsRawPrint.SendFileToPrinter(strPrinterName, Application.StartupPath & "\invoice.prn")
                        Else
                            clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", Startup.objConfiguration.PrintExtraLCCharacter.Trim)
                        End If
                    End If

                    Startup.objConfiguration.PrintArchive(System.Windows.Forms.Application.StartupPath + "\invoice.prn", "RE-PRINT", "SalesJournal", "SJ Receipts" & Space(1) & Replace(dtReportDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".prn")

                    If System.IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\invoice.prn") Then
                        ' The receipts printout becomes the PA file for this date and driver,
                        ' replacing any existing one.
                        System.IO.File.Copy(System.Windows.Forms.Application.StartupPath + "\invoice.prn", Startup.objConfiguration.alnovik_psr & Trim(strJulianDate) & "PA." & Trim(Startup.objConfiguration.DriverID), True)
                    End If

                    ' Appended after the sales part, so the ZI file holds sales first and then
                    ' receipts.
                    CreateZIFile(System.Windows.Forms.Application.StartupPath + "\invoice.prn", dtReportDate)
                End If
            End If

            ' The ZI file exists here only if CreateZIFile wrote it during this run, since it was
            ' deleted at the start. Only then is it archived and the rebuilt message shown.
            If System.IO.File.Exists(Startup.objConfiguration.alnovik_psr & Trim(strJulianDate) & "ZI." & Trim(Startup.objConfiguration.DriverID)) Then

                Startup.objConfiguration.PrintArchive(Startup.objConfiguration.alnovik_psr & Trim(strJulianDate) & "ZI." & Trim(Startup.objConfiguration.DriverID), "RE-PRINT", "SalesJournal", "Sales Journal" & Space(1) & Replace(dtReportDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".prn")


                lblSalesJournalMessage.Text = "The Sales Journal has been rebuilt.  Press Close to exit..."
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Appends the printout in strFileName to the dated ZI file for the current driver, then copies
    ''' the whole ZI file to the local send folder and to a fixed resend folder. The YYMMDD stamp is
    ''' rebuilt here the same way as in PrintSalesJournal, so both methods address the same ZI file.
    ''' Errors are shown and logged rather than raised, so the caller goes on to its next section.
    ''' </summary>
    Private Sub CreateZIFile(ByVal strFileName As String, ByVal dtReprintDate As DateTime)
        Dim strLine As String
        Dim drLine As DataRow
        Dim dtLine As New DataTable
        Dim i As Integer
        Dim strJulianDate As String = ""
        Dim strCoopPSR As String = Startup.objConfiguration.alnovik_psr
        Dim sr As StreamReader = New StreamReader(strFileName)

        Try
            strJulianDate = Trim(strJulianDate) & (Mid(Trim(CStr(Year(dtReprintDate))), 3, 2))

            If Len(Trim(CStr(Month(dtReprintDate)))) = 1 Then
                strJulianDate = Trim(strJulianDate) & "0" & Trim(CStr(Month(dtReprintDate)))
            Else
                strJulianDate = strJulianDate & Trim(CStr(Month(dtReprintDate)))
            End If

            If Len(Trim(CStr(DateAndTime.Day(dtReprintDate)))) = 1 Then
                strJulianDate = Trim(strJulianDate) & "0" & Trim(CStr(DateAndTime.Day(dtReprintDate)))
            Else
                strJulianDate = strJulianDate & Trim(CStr(DateAndTime.Day(dtReprintDate)))
            End If

            ' AppendText creates the file when it is absent. The first call after
            ' PrintSalesJournal's delete therefore starts a fresh file, and the second call adds
            ' to it.
            Dim swz As StreamWriter = System.IO.File.AppendText(Trim(strCoopPSR) & Trim(strJulianDate) & "ZI." & Trim(Startup.objConfiguration.DriverID))

            If Not System.IO.Directory.Exists(strCoopPSR) Then
                System.IO.Directory.CreateDirectory(strCoopPSR)
            End If

            'Create the data table for the reports
            dtLine.Columns.Add("PrintLine", System.Type.GetType("System.String"))

            ' Reads the file line by line into a one-column table. ReadLine removes the line
            ' breaks, while form feeds and other control characters stay in the text. The final
            ' read returns Nothing, and that value is also added as a row before the loop ends.
            Do
                strLine = sr.ReadLine()
                drLine = dtLine.NewRow()
                drLine.Item("PrintLine") = strLine
                dtLine.Rows.Add(drLine)
            Loop Until strLine Is Nothing

            ' Rows are written back in their original order; a null row is written as an empty
            ' line.
            If dtLine.Rows.Count > 0 Then
                For i = 0 To dtLine.Rows.Count - 1
                    If Not IsDBNull(dtLine.Rows(i).Item("PrintLine")) Then
                        If InStr(dtLine.Rows(i).Item("PrintLine"), Chr(13), CompareMethod.Binary) > 0 Or InStr(dtLine.Rows(i).Item("PrintLine"), Chr(10), CompareMethod.Binary) > 0 Then
                            swz.Write(dtLine.Rows(i).Item("PrintLine"))
                        Else
                            swz.WriteLine(dtLine.Rows(i).Item("PrintLine"))
                        End If
                    Else
                        swz.WriteLine("")
                    End If
                Next
            End If

            ' Both streams are closed before the copies, so the ZI file is complete on disk when
            ' it is copied.
            swz.Close()
            sr.Close()

            ' Each copy overwrites the earlier one. After the receipts call, the send and resend
            ' copies therefore hold the sales and receipts parts together.
            If System.IO.File.Exists(Trim(strCoopPSR) & Trim(strJulianDate) & "ZI." & Trim(Startup.objConfiguration.DriverID)) Then

                System.IO.File.Copy(Trim(strCoopPSR) & Trim(strJulianDate) & "ZI." & Trim(Startup.objConfiguration.DriverID), Trim(Startup.objConfiguration.LocalSendDirectory) & "\" & Trim(strJulianDate) & "ZI." & Trim(Startup.objConfiguration.DriverID), True)

                System.IO.File.Copy(Trim(strCoopPSR) & Trim(strJulianDate) & "ZI." & Trim(Startup.objConfiguration.DriverID), "c:\alnovik\resend\" & Trim(strJulianDate) & "ZI." & Trim(Startup.objConfiguration.DriverID), True)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Closing the form triggers FormClosing, which disposes the form-level datasets.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Me.WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' When shortcut keys are on, the bar button captions are prefixed with the keys that
    ''' RebuildSalesJournal_KeyDown handles. Both message labels start empty until the rebuild sets
    ''' them.
    ''' </summary>
    Private Sub RebuildSalesJournal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Startup.objConfiguration.ShowShortCutKey = True Then
                btnClose.Caption = "Esc - " + btnClose.Caption
                btnHelp.Caption = "F1 - " + btnHelp.Caption
            End If

            lblSalesJournalMessage.Text = ""
            lblSalesJournalList.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try


    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens the compiled help file in the startup HelpFiles folder at this form's topic;
            ' any failure is only logged.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etrebldslsjrnl.htm")
        Catch ex As Exception
            Me.WriteLog("Rebuild Salesjournal: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Opens today's log file under ETLogs in the startup folder, creating the folder if needed,
    ''' and stores the stream and writer in the shared fields. The file name uses the short date
    ''' with slashes replaced by underscores, so each day gets one file. An existing file is opened
    ''' for append and a new one is created otherwise. Failures show a message instead of raising.
    ''' </summary>
    Public Sub OpenFile()
        Try
            If System.IO.Directory.Exists(Application.StartupPath & "\ETLogs") = False Then

                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If

            Dim filePath As String = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If System.IO.File.Exists(filePath) Then
                fileStream = New System.IO.FileStream(filePath, System.IO.FileMode.Append, System.IO.FileAccess.Write)
            Else
                fileStream = New System.IO.FileStream(filePath, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            End If

            streamWriter = New System.IO.StreamWriter(fileStream)
        Catch ex As Exception

            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub


    ''' <summary>
    ''' Writes one entry as the current time, two spaces and the text, followed by a dashed
    ''' separator line. The log is opened and closed around every entry, so no file handle is held
    ''' between entries. If the open fails, the write raises and the Catch below runs.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    ''' <summary>
    ''' Closes the writer and then the underlying stream. Any error here is shown rather than
    ''' raised, so WriteLog's Catch can call this without raising again.
    ''' </summary>
    Public Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    ''' <summary>
    ''' Reports the source line number recorded in the exception's last stack frame, which is the
    ''' frame of the method where the exception was caught. GetFileLineNumber returns 0 when no
    ''' debug symbols are available, so "0" is a possible result. When the trace has no frames, the
    ''' frame is Nothing and the fallback text is returned.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim trace As New StackTrace(ex1, True)
            Dim frame As Diagnostics.StackFrame = trace.GetFrame(trace.FrameCount - 1)
            Dim LineNumber As Integer = frame.GetFileLineNumber
            Return Convert.ToString(LineNumber)
        Catch ex As Exception
            Return "Line Number not found."
        End Try

    End Function

End Class
