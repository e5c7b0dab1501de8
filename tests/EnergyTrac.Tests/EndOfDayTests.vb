Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Main menu › 4 End of Day Procedures over the SQL Server stand-in: the day's sales journal,
''' closing the day and the month. Each test makes its own day of rows (driver R21, billing date
''' 2/21/2021, items R21-*) and removes them.
''' </summary>
Public Class EndOfDayTests
    Implements IClassFixture(Of StandIn)

    Private Shared ReadOnly Day As New Date(2021, 2, 21)

    ''' <summary>The program's one configuration object (Startup.objConfiguration).</summary>
    Private Shared Function Config() As RenroRia.clsConfiguration
        Return CType(GetType(Energy_Trac.Menu).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing), RenroRia.clsConfiguration)
    End Function

    ''' <summary>
    ''' Opens the menu as the main menu (or Setup) does, clicks the button named, answers every box
    ''' Yes (its text kept; an input box first gets the next of the inputs), closes each job's
    ''' screen with its Close button once its work is done (one the button leaves open is told
    ''' among the texts, then closed), and returns the texts shown.
    ''' </summary>
    Private Shared Function RunMenu(menu As Form, button As String, ParamArray inputs() As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim pending As New Queue(Of String)(inputs)
        ' The Using disposes both the menu and the timer once Application.Run returns. The timer
        ' is a Windows Forms timer, so its Tick runs on the UI thread inside the message loop.
        ' That lets the handler read and close forms directly, and it keeps ticking while a job's
        ' modal screens run their own loops.
        Using shownMenu As Form = menu, watch As New Timer With {.Interval = 100}
            ' Each tick does at most one thing: it answers one message box or closes one finished
            ' screen, then leaves. A chain of boxes is therefore handled one per 100 ms tick, in
            ' the order they appear.
            AddHandler watch.Tick,
                Sub()
                    ' Boxes are handled before screens because a visible box blocks the job
                    ' underneath it. A screen can only reach its end marker once its boxes are
                    ' answered.
                    For Each f As Form In Application.OpenForms
                        If TypeOf f Is Energy_Trac.MessageBox AndAlso f.Visible Then
                            ' The text is recorded before answering, so the returned list keeps
                            ' the order the boxes were shown. Tests compare that list exactly.
                            shown.Add(f.Controls.Find("lblMessage", True)(0).Text)
                            Dim input = f.Controls.Find("txtInput", True)(0)
                            ' Inputs are used in queue order, one per visible input field. When
                            ' the queue is empty the field keeps its own text, and any inputs left
                            ' over are simply unused.
                            If input.Visible AndAlso pending.Count > 0 Then input.Text = pending.Dequeue()
                            ' Setting DialogResult on a modal form closes it and returns Yes to
                            ' the ShowDialog call that opened it.
                            f.DialogResult = DialogResult.Yes
                            Exit Sub
                        End If
                    Next
                    ' This is reached only on a tick where no message box is visible.
                    For Each f As Form In Application.OpenForms
                        If Done(f) Then
                            Dim closed As Boolean = False
                            ' PerformClick runs the handler synchronously, so checking this flag
                            ' straight after the click tells whether the Close button actually
                            ' closed the form.
                            AddHandler f.FormClosed, Sub() closed = True
                            ' btnClose is read as a non-public instance property of the form and
                            ' cast to a bar item. Clicking it runs the screen's own close code,
                            ' just as a user would.
                            DirectCast(f.GetType().GetProperty("btnClose", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), DevExpress.XtraBars.BarItem).PerformClick()
                            ' A screen left open is written into the texts, so tests that expect
                            ' no texts fail and name the form. It is then closed anyway so the run
                            ' can still finish.
                            If Not closed Then
                                shown.Add(f.Name & ": its Close button left it open")
                                f.Close()
                            End If
                            Exit Sub
                        End If
                    Next
                End Sub
            ' Shown fires once, when the menu is first displayed. BeginInvoke queues the click
            ' until after the Shown handlers finish, so the menu is fully up. When PerformClick
            ' returns, the job has ended, and closing the menu ends Application.Run.
            AddHandler menu.Shown, Sub() menu.BeginInvoke(New MethodInvoker(
                Sub()
                    ' Find searches nested controls as well. If no control has that name, indexing
                    ' the empty result throws and the test fails.
                    DirectCast(menu.Controls.Find(button, True)(0), Button).PerformClick()
                    menu.Close()
                End Sub))
            ' The timer is started before Run, but its ticks only arrive once the message loop is
            ' running.
            watch.Start()
            Application.Run(menu)
        End Using
        Return shown
    End Function

    ''' <summary>Whether a job's screen has finished its work (what it shows at its end; the reprint screen once no box is open).</summary>
    Private Shared Function Done(f As Form) As Boolean
        ' The helper finds the named control anywhere on the form and reads its Text. It throws if
        ' the label is missing, so each branch below asks only for labels its own screen type has.
        Dim text = Function(name As String) f.Controls.Find(name, True)(0).Text
        ' For the day close, the backup message in its list counts as the end.
        If TypeOf f Is Energy_Trac.CloseCurrentDayBusiness Then Return text("lblCloseList").Contains("Backing up database")
        If TypeOf f Is Energy_Trac.CloseCurrentMonthBusiness Then Return text("lblCloseList").Contains("Process is complete.")
        ' ToLower lets any capitalisation of "to exit" match.
        If TypeOf f Is Energy_Trac.RebuildSalesJournal Then Return text("lblSalesJournalMessage").ToLower().Contains("to exit")
        If TypeOf f Is Energy_Trac.RebuildDriverFile Then Return text("lblRebuildMessage").StartsWith("Processed") OrElse text("lblRebuildMessage").StartsWith("Press Close")
        ' Boxes are dealt with earlier in the same tick, so a visible reprint screen reaches this
        ' check only when no box is open.
        If TypeOf f Is Energy_Trac.InvoiceVoid Then Return f.Visible
        ' Any other form, including the menu itself, is never closed by the timer.
        Return False
    End Function

    ''' <summary>
    ''' The day: 1000 gallons of R21-DSL yesterday, 500 loaded; invoices of 100 (cash, 300.00) and
    ''' 50 gallons (charge, 150.00), a check receipt of 75.00, a transfer of 20 gallons; the day
    ''' open (BeginDay T, EndDay F).
    ''' </summary>
    Private Shared Sub MakeDay(spool As String)
        ' Cleanup runs first so rows left behind by an earlier failed run cannot double the
        ' totals. Every seeded row is keyed on driver R21 or on a ticket starting with R21.
        Cleanup()
        ' The book end is 1330 = 1000 + 500 − 150 sold − 20 transferred. This matches the
        ' journal's "Balance end of day 1,330.00".
        StandIn.Execute("INSERT INTO tblTankInventory (chrDriverID, item_no, beg_inv, loaded, end_inv) VALUES ('R21', 'R21-DSL', 1000, 500, 1330)")
        ' One header is cash ('C') and one is charge (NULL). Sales total 300 + 150 = 450, and cash
        ' plus the 75 check gives the 375 remittance.
        StandIn.Execute("INSERT INTO tblDrvBillingHeader (ticket_no, bdate, driver_no, patr_no, pay_type, amount) VALUES ('R21000001', @p0, 'R21', 'R21CUST', 'C', 300), ('R21000002', @p0, 'R21', 'R21CUST', NULL, 150)", Day)
        StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, sdate, item_no, quantity, amount) VALUES ('R21000001', @p0, 'R21-DSL', 100, 300), ('R21000002', @p0, 'R21-DSL', 50, 150)", Day)
        StandIn.Execute("INSERT INTO tblDrvReceipts (ticket_no, patr_no, sdate, amount, pay_type, chrPayTypeDesc) VALUES ('R21000003', 'R21CUST', @p0, 75, 'K', 'Check')", Day)
        ' Twenty gallons move from R21 to R2B; the journal shows them as "Total transfers 20.00".
        StandIn.Execute("INSERT INTO tblDrvTransfers (ticket_no, item_no, quantity, from_loc, to_loc, tdate) VALUES ('R21000004', 'R21-DSL', 20, 'R21', 'R2B', @p0)", Day)
        ' These in-memory settings open the day for R21, with BeginDay T and EndDay F. PrinterName
        ' names the spool subfolder that Spooled reads.
        With Config()
            .DriverID = "R21"
            .DriverName = "Driver R21"
            .BillingDate = Day
            .PrinterName = "R21Journal"
            .BeginDay = "T"
            .EndDay = "F"
        End With
        ' Spooled reads the printed journal from the R21Journal folder under this root.
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
    End Sub

    ''' <summary>
    ''' Cleanup removes every row the tests add. The LIKE 'R21%' pattern also catches the voided
    ''' R21000009 detail row and the route row one test inserts.
    ''' </summary>
    Private Shared Sub Cleanup()
        StandIn.Execute("DELETE FROM tblTankInventory WHERE chrDriverID = 'R21'")
        StandIn.Execute("DELETE FROM tblDrvBillingHeader WHERE ticket_no LIKE 'R21%'")
        StandIn.Execute("DELETE FROM tblDrvBillingDetail WHERE ticket_no LIKE 'R21%'")
        StandIn.Execute("DELETE FROM tblDrvReceipts WHERE ticket_no LIKE 'R21%'")
        StandIn.Execute("DELETE FROM tblDrvTransfers WHERE ticket_no LIKE 'R21%'")
        StandIn.Execute("DELETE FROM tblDriverRoutes WHERE dmdriv = 'R21'")
        StandIn.Execute("DELETE FROM tblMTDGallons WHERE chrDriverID = 'R21'")
    End Sub

    ''' <summary>The settings a close changes, to put back as they were (the database is shared).</summary>
    Private Shared ReadOnly Flags As String() = {"begin_day", "end_day", "inspection_done", "last_backup_date"}

    ''' <summary>
    ''' Values are read in the order of Flags, so RestoreFlags can match them back by position.
    ''' </summary>
    Private Shared Function SaveFlags() As Object()
        Return Flags.Select(Function(id) StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = @p0", id)).ToArray()
    End Function

    ''' <summary>
    ''' The array passed in must come from SaveFlags, because each index pairs with the same
    ''' position in Flags.
    ''' </summary>
    Private Shared Sub RestoreFlags(saved As Object())
        For k As Integer = 0 To Flags.Length - 1
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = @p1", saved(k), Flags(k))
        Next
        ' The program's copy of the settings too (the close moved its last backup date).
        Config().LaptopConfiguration()
    End Sub

    ''' <summary>
    ''' GetFiles gives no fixed order, so callers only check for contained text or lines. If nothing
    ''' was printed, the missing folder makes GetFiles throw.
    ''' </summary>
    Private Shared Function Spooled(spool As String) As String
        Return String.Join("", Directory.GetFiles(Path.Combine(spool, "R21Journal")).Select(Function(f) File.ReadAllText(f)))
    End Function

    <Fact>
    Public Sub PrintDailySalesJournalPrintsTheDayAndFilesItInSalesJournal()
        ' A fresh random temp folder keeps each test's spool output apart from any other run.
        Dim spool As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' The filed name depends on the short date format. For example, M/d/yyyy gives "Sales
        ' Journal 2~21~2021.pdf".
        Dim filed As String = Path.Combine(Application.StartupPath, "SalesJournal", "Sales Journal " & Day.ToShortDateString.Replace("/", "~") & ".pdf")
        MakeDay(spool)
        Try
            ' Deleting the file first means its existence afterwards proves this run filed it.
            If File.Exists(filed) Then File.Delete(filed)
            ' An empty result means no box was shown and the screen closed through its own Close
            ' button.
            Assert.Empty(RunMenu(New Energy_Trac.MenuEndOfDay, "btnPrintSalesJournal"))
            Dim text As String = Spooled(spool)
            ' These three tickets are the invoice, the check receipt and the transfer.
            Assert.Contains("R21000001", text)
            Assert.Contains("R21000003", text)
            Assert.Contains("R21000004", text)
            Assert.True(File.Exists(filed))
            ' None measured: the book end is not stored as a measured inventory for the close.
            Assert.Equal(0D, CDec(StandIn.Scalar("SELECT actualinv FROM tblTankInventory WHERE chrDriverID = 'R21' AND item_no = 'R21-DSL'")))
        Finally
            Cleanup()
            Directory.Delete(spool, True)
        End Try
    End Sub

    <Fact>
    Public Sub TheJournalTotalsComeFromTheDaysRowsAndTheMeasuredInventory()
        Dim spool As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        MakeDay(spool)
        ' 1325 measured: 5 gallons short of the book's 1330.
        StandIn.Execute("UPDATE tblTankInventory SET actualinv = 1325 WHERE chrDriverID = 'R21'")
        ' A voided invoice counts nowhere.
        StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, sdate, item_no, quantity, amount, void) VALUES ('R21000009', @p0, 'R21-DSL', 999, 999, 1)", Day)
        Try
            RunMenu(New Energy_Trac.MenuEndOfDay, "btnPrintSalesJournal")
            ' Each line is trimmed and runs of whitespace become one space, so column padding is
            ' ignored. A padded line such as "Total sales:  2   150.00   450.00" is compared as
            ' "Total sales: 2 150.00 450.00".
            Dim lines = Spooled(spool).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) System.Text.RegularExpressions.Regex.Replace(l.Trim(), "\s+", " ")).ToList()
            ' Worked figures: two invoices of 150 gallons and 450.00; accounted for 150 + 20 =
            ' 170; end 1000 + 500 − 170 = 1330; over/short 1325 − 1330 = −5; remittance 300 + 75 =
            ' 375. The voided 999 appears in none of these.
            For Each expected In {"Total sales: 2 150.00 450.00", "Total receipts: 1 75.00", "Total transfers: 1 20.00",
                                  "Balance yesterday 1,000.00", "Amount loaded 500.00", "Total sales 150.00", "Total transfers 20.00",
                                  "Total accounted for 170.00", "Balance end of day 1,330.00", "Actual inventory 1,325.00", "Over/Short -5.00",
                                  "Sales paid C 300.00", "Check 75.00", "Total remittance 375.00"}
                Assert.Contains(expected, lines)
            Next
            ' The journal also writes the −5 over/short into daily_lg.
            Assert.Equal(-5D, CDec(StandIn.Scalar("SELECT daily_lg FROM tblTankInventory WHERE chrDriverID = 'R21' AND item_no = 'R21-DSL'")))
        Finally
            Cleanup()
            Directory.Delete(spool, True)
        End Try
    End Sub

    <Fact>
    Public Sub TheJournalsHeadingPrintsTheCoopsNameAndEmptyAddressLinesNotTheLabelsDesignText()
        Dim spool As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        MakeDay(spool)
        ' The configuration object is shared by every test, so its heading values are saved and
        ' put back in Finally.
        Dim coop As String() = {Config().prptCoopName, Config().prptCoopAdr1, Config().prptCoopAdr2}
        ' The settings coop_name R21 Co-op, coop_adr1 and coop_adr2 empty (in memory).
        Config().prptCoopName = "R21 Co-op" : Config().prptCoopAdr1 = "" : Config().prptCoopAdr2 = ""
        Try
            RunMenu(New Energy_Trac.MenuEndOfDay, "btnPrintSalesJournal")
            Assert.Contains("R21 Co-op", Spooled(spool))
            ' Any "XrLabel" text in the output would mean a heading label printed its design text
            ' in place of an empty address value.
            Assert.DoesNotContain("XrLabel", Spooled(spool))
        Finally
            Config().prptCoopName = coop(0) : Config().prptCoopAdr1 = coop(1) : Config().prptCoopAdr2 = coop(2)
            File.Delete(Path.Combine(Application.StartupPath, "SalesJournal", "Sales Journal " & Day.ToShortDateString.Replace("/", "~") & ".pdf"))
            Cleanup()
            Directory.Delete(spool, True)
        End Try
    End Sub

    <Fact>
    Public Sub CloseCurrentDayCarriesTheInventoryClearsTheRoutesAndASecondCloseIsRefused()
        Dim spool As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        MakeDay(spool)
        StandIn.Execute("UPDATE tblTankInventory SET actualinv = 1325 WHERE chrDriverID = 'R21'")
        ' This route row for the driver should be deleted by the day close.
        StandIn.Execute("INSERT INTO tblDriverRoutes (dmdriv, rmrte, dmpat) VALUES ('R21', 'R21', 'R21CUST')")
        ' The flags are saved before the close changes them, so Finally can write them back to the
        ' shared database.
        Dim saved = SaveFlags()
        Try
            ' No box, and its Close button took it back to the menu (RunMenu tells one it left open).
            Assert.Empty(RunMenu(New Energy_Trac.MenuEndOfDay, "btnCloseDay"))
            ' The measured 1325 opens the next day; the day's movements start again.
            Assert.Equal(1325D, CDec(StandIn.Scalar("SELECT beg_inv FROM tblTankInventory WHERE chrDriverID = 'R21'")))
            Assert.Equal(0D, CDec(StandIn.Scalar("SELECT loaded FROM tblTankInventory WHERE chrDriverID = 'R21'")))
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDriverRoutes WHERE dmdriv = 'R21'")))
            ' Trim makes the check ignore any trailing padding in the stored value.
            Assert.Equal("F", Trim(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'begin_day'")))
            Assert.Equal("T", Trim(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'end_day'")))
            Assert.Equal("N", Trim(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'inspection_done'")))
            ' The in-memory setting follows the close as well as the database row.
            Assert.Equal("T", Config().EndDay)
            ' Closed: the next Begin Day is asked for, by the day close and the month close alike.
            Assert.Equal({"You must update the billing date before you can continue."}, RunMenu(New Energy_Trac.MenuEndOfDay, "btnCloseDay"))
            Assert.Equal({"You must update the billing date before you can continue."}, RunMenu(New Energy_Trac.MenuEndOfDay, "btnCloseMonth"))
        Finally
            RestoreFlags(saved)
            Cleanup()
            Directory.Delete(spool, True)
        End Try
    End Sub

    <Fact>
    Public Sub CloseCurrentMonthPurgesWhatWasSentClosesTheDayAndBacksUp()
        Dim spool As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim resend As String = Directory.CreateDirectory(Path.Combine(spool, "resend")).FullName & "/"
        MakeDay(spool)
        ' Only this receipt is marked as sent, so the purge should remove it and leave both
        ' unmarked billing headers.
        StandIn.Execute("UPDATE tblDrvReceipts SET transmitd = 1 WHERE ticket_no = 'R21000003'")
        ' This month-to-date gallons row should be cleared by the month close.
        StandIn.Execute("INSERT INTO tblMTDGallons (chrDriverID, item_no, dtMonth, sale_gals) VALUES ('R21', 'R21-DSL', @p0, 150)", Day)
        With Config()
            ' The backup is written under StartupPath with this file name, which is why the test
            ' deletes it before and after the run.
            .DatabaseName = "R21-ET2000TS.bak"
            .BackupInterval = 1
            .alnovik_resend = resend
            .alnovik_resend_save = resend & "save/"
        End With
        Dim backup As String = Path.Combine(Application.StartupPath, "R21-ET2000TS.bak")
        Dim zip As String = Path.Combine(Application.StartupPath, "BackFiles.zip")
        Dim saved = SaveFlags()
        Try
            If File.Exists(backup) Then File.Delete(backup)
            If File.Exists(zip) Then File.Delete(zip)
            Dim shown = RunMenu(New Energy_Trac.MenuEndOfDay, "btnCloseMonth")
            ' Both confirmations are answered Yes by RunMenu, and each one ends with the same
            ' question.
            Assert.Equal(2, shown.Count)
            Assert.All(shown, Sub(s) Assert.EndsWith("Do you want to continue?", s))
            ' Sent rows go, rows not yet sent stay; the month's gallons start again.
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvReceipts WHERE ticket_no = 'R21000003'")))
            Assert.Equal(2, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvBillingHeader WHERE ticket_no LIKE 'R21%'")))
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblMTDGallons WHERE chrDriverID = 'R21'")))
            ' The day is closed too, with the database backup and the files' zip.
            Assert.Equal(1330D, CDec(StandIn.Scalar("SELECT beg_inv FROM tblTankInventory WHERE chrDriverID = 'R21'")))
            Assert.Equal("T", Config().EndDay)
            ' The backup is read as text and must mention the billing header table.
            Assert.Contains("tblDrvBillingHeader", File.ReadAllText(backup))
            Assert.True(File.Exists(zip))
        Finally
            RestoreFlags(saved)
            Cleanup()
            If File.Exists(backup) Then File.Delete(backup)
            If File.Exists(zip) Then File.Delete(zip)
            Directory.Delete(spool, True)
        End Try
    End Sub

    <Fact>
    Public Sub CloseCurrentMonthZipsTheFilesWhenTheBackupIntervalHasPassed()
        Dim spool As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim resend As String = Directory.CreateDirectory(Path.Combine(spool, "resend")).FullName & "/"
        MakeDay(spool)
        With Config()
            .DatabaseName = "R21-ET2000TS.bak"
            .BackupInterval = 7
            ' The last backup is 10 days before the billing date, which is more than the 7-day
            ' interval.
            .LastBackupDate = Day.AddDays(-10)
            .alnovik_resend = resend
            .alnovik_resend_save = resend & "save/"
        End With
        Dim backup As String = Path.Combine(Application.StartupPath, "R21-ET2000TS.bak")
        Dim zip As String = Path.Combine(Application.StartupPath, "BackFiles.zip")
        Dim saved = SaveFlags()
        Try
            If File.Exists(backup) Then File.Delete(backup)
            If File.Exists(zip) Then File.Delete(zip)
            RunMenu(New Energy_Trac.MenuEndOfDay, "btnCloseMonth")
            ' 10 days since the last backup, over the interval of 7: the database and the files both.
            Assert.True(File.Exists(backup))
            Assert.True(File.Exists(zip))
        Finally
            RestoreFlags(saved)
            Cleanup()
            If File.Exists(backup) Then File.Delete(backup)
            If File.Exists(zip) Then File.Delete(zip)
            Directory.Delete(spool, True)
        End Try
    End Sub

    <Fact>
    Public Sub ReprintSalesJournalPrintsTheMonthsGallonSummary()
        Dim spool As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        MakeDay(spool)
        Try
            ' "2" and "2021" answer the month box and then the year box, in that order.
            Dim shown = RunMenu(New Energy_Trac.MenuReprintRebuild, "btnCustomerInvoicing", "2", "2021")
            Assert.Equal({"Enter the month for the report", "Enter the year for the report"}, shown)
            Dim lines = Spooled(spool).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) System.Text.RegularExpressions.Regex.Replace(l.Trim(), "\s+", " ")).ToList()
            ' February 2021 has 28 days, so the summary covers the 1st to the 28th.
            Assert.Contains("MONTH TO DATE GALLONS 02/01/2021 - 02/28/2021", lines)
            ' The summary shows 150 gallons sold (100 + 50) and 20 transferred for R21-DSL.
            Assert.Contains("R21-DSL 150.00 20.00", lines)
        Finally
            Cleanup()
            Directory.Delete(spool, True)
        End Try
    End Sub

    <Fact>
    Public Sub RebuildSalesJournalMakesThePastDaysJournalAgainAndFilesIt()
        Dim spool As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim psr As String = Directory.CreateDirectory(Path.Combine(spool, "psr")).FullName & "/"
        ' Filed where PrintArchive files it: the application base directory joined to "SalesJournal\".
        Dim filed As String = AppDomain.CurrentDomain.BaseDirectory & "SalesJournal/Sales Journal " & Day.ToShortDateString.Replace("/", "~") & ".prn"
        MakeDay(spool)
        Config().alnovik_psr = psr
        Config().LocalSendDirectory = Directory.CreateDirectory(Path.Combine(spool, "send")).FullName
        ' The truck's fixed resend folder (c:\alnovik\resend\, which Mono takes below the current folder).
        Dim fixedResend As String = Directory.CreateDirectory(Path.Combine(Directory.GetCurrentDirectory(), "c:", "alnovik", "resend")).FullName
        Try
            If File.Exists(filed) Then File.Delete(filed)
            ' The date answers the first box. The re-print question is answered Yes, which is why
            ' the journal also reaches the spool.
            Dim shown = RunMenu(New Energy_Trac.MenuReprintRebuild, "SimpleButton1", "02/21/2021")
            ' This check prints the texts shown when the count is wrong, before the exact
            ' comparison below.
            Assert.True(shown.Count = 2, String.Join(" | ", shown))
            Assert.Equal({"Enter the date you want to rebuild as MM/DD/YYYY.", "Do you want to re-print this sales journal?"}, shown)
            ' Gallons (GL), receipts (PA) in the office's folder; sales and receipts together filed as the day's journal.
            Assert.Matches("R21-DSL +150\.00 +20\.00", File.ReadAllText(psr & "210221GL.R21"))
            Assert.Contains("Total receipts: 1", File.ReadAllText(psr & "210221PA.R21"))
            Assert.Contains("Total sales: 2", File.ReadAllText(filed))
            Assert.Contains("R21000003", File.ReadAllText(filed))
            Assert.Contains("R21000001", Spooled(spool))
            Assert.Contains("Total receipts: 1", File.ReadAllText(Path.Combine(spool, "send", "210221ZI.R21")))
        Finally
            ' The rebuild also writes the ZI file into the fixed resend folder. That folder lies
            ' outside the spool folder, so deleting the spool folder does not remove it.
            File.Delete(Path.Combine(fixedResend, "210221ZI.R21"))
            Cleanup()
            Directory.Delete(spool, True)
        End Try
    End Sub

    <Fact>
    Public Sub RebuildDriverFilesWritesThePastDaysSendFiles()
        Dim spool As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim send As String = Directory.CreateDirectory(Path.Combine(spool, "send")).FullName
        Dim resend As String = Directory.CreateDirectory(Path.Combine(spool, "resend")).FullName & "/"
        MakeDay(spool)
        With Config()
            .LocalSendDirectory = send
            .alnovik_resend = resend
            .alnovik_psr = Directory.CreateDirectory(Path.Combine(spool, "psr")).FullName & "/"
        End With
        Try
            ' The date answers the first box, and the second box is a confirmation answered Yes.
            Dim shown = RunMenu(New Energy_Trac.MenuReprintRebuild, "btnInterDepartmentTransfer", "02/21/2021")
            Assert.Equal(2, shown.Count)
            Assert.EndsWith("Do you want to continue?", shown(1))
            Dim receipts As String = File.ReadAllText(Path.Combine(send, "210221RCP.R21"))
            ' Receipt rows are comma-separated quoted fields: ticket, customer, then the date as
            ' MM/dd/yyyy.
            Assert.StartsWith("""R21000003"",""R21CUST"",""02/21/2021""", receipts)
            Assert.Contains("""R21000001""", File.ReadAllText(Path.Combine(send, "210221HDR.R21")))
            Assert.Contains("""R21000004""", File.ReadAllText(Path.Combine(send, "210221TRN.R21")))
            ' The resend folder gets a copy identical to the receipt send file.
            Assert.Equal(receipts, File.ReadAllText(resend & "210221RCP.R21"))
            ' Tables with no rows of that day make no file.
            Assert.False(File.Exists(Path.Combine(send, "210221BOL.R21")))
        Finally
            Cleanup()
            Directory.Delete(spool, True)
        End Try
    End Sub
End Class
