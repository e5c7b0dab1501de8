Imports System.IO.Compression
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Main menu › 6 File Transfer: receive from the office, transmit, delete the local data file,
''' through the mapped office drive (stubs/office, the office folder $ET_OFFICE).
''' </summary>
Public Class FileTransferTests
    Implements IClassFixture(Of StandIn)

    ''' <summary>A folder of the test's own, holding the office share \\officehost\driver01.</summary>
    Private Shared Function Configure() As String
        ' The folder gets a fresh eight-character hex name from a new GUID, so tests never read
        ' each other's send, receive or share files; every path the tests check hangs off the
        ' returned dir.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "etT" & Guid.NewGuid().ToString("N").Substring(0, 8))
        ' The office, officehost and driver01 levels line up with the ET_OFFICE value set below
        ' and with the DmServerIp and DmDirectory set in SetFolders, so this folder is where
        ' MakePsrupdat drops files and where the transmit assertions read what was sent.
        Directory.CreateDirectory(Path.Combine(dir, "office/officehost/driver01"))
        ' The variable is process-wide and each Configure overwrites it, so a test must call
        ' Configure before its Run, and two tests cannot use different folders at the same time.
        Environment.SetEnvironmentVariable("ET_OFFICE", Path.Combine(dir, "office"))
        Return dir
    End Function

    ''' <summary>Points the running configuration (read again by the menu) at the test's folders and share.</summary>
    Private Shared Sub SetFolders(dir As String, drive As String)
        ' objConfiguration is a shared field, hence GetValue(Nothing); it is reached by reflection
        ' through the menu's assembly, and every change below is made to that one in-memory
        ' object, which stays changed for later tests in the same process.
        With DirectCast(GetType(Energy_Trac.Menu).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing), RenroRia.clsConfiguration)
            ' Only the office folder exists after Configure; the tests that need send, receive or
            ' resend to hold files beforehand create those folders themselves.
            .LocalSendDirectory = dir & "/send"
            .LocalReceiveDirectory = dir & "/receive"
            .alnovik_send = dir & "/send/"
            ' Transmit leaves a copy of each sent file in this resend folder, which the transmit
            ' test compares text for text with the copy in the share.
            .alnovik_resend = dir & "/resend/"
            .alnovik_psr = dir & "/psr/"
            .alnovik_prgupdat = dir & "/prgupdat/"
            .alnovik_commo = dir & "/commo/"
            ' With drive mapping on and VPN off, the tests expect the transfers to reach the share
            ' folder built in Configure.
            .UseDriveMapping = "Y"
            .UseVPN = "N"
            ' With no drive given the letter is a path under dir, dir/Z, which the receive test
            ' later expects not to exist; the version test passes T: instead.
            .DmDriveLetter = If(drive, dir & "/Z")
            .DmServerIp = "\\officehost"
            .DmDirectory = "\driver01"
            .DmUserName = ""
            .DmUserPwd = ""
            ' T26 is the driver the inserted rows carry in driver_no and chrDriverID, and the
            ' extension of every transmitted file name, such as TRN.T26.
            .DriverID = "T26"
            .AutoResendSave = "N"
            .ConsolodationSwitch = "N"
            ' The tests build expected file names from Date.Today in yyMMdd form and date their
            ' rows today, matching this billing date.
            .BillingDate = Date.Today
        End With
    End Sub

    ''' <summary>
    ''' Opens File Transfer, clicks the menu's button, on TransmitToOffice the transport button (if
    ''' any), answers every message box (Yes/OK), in a lookup ticks the row whose file is pick, and
    ''' returns the message texts once the menu closes.
    ''' </summary>
    Private Shared Function Run(dir As String, menuButton As String, transport As String, Optional pick As String = Nothing, Optional drive As String = Nothing, Optional seconds As Integer = 180) As List(Of String)
        ' texts collects each message box's label in the order answered; clicked makes the
        ' transport click happen once; watch times the whole Run for the seconds limit; seen stays
        ' Nothing until the TransmitToOffice screen is first found visible.
        Dim texts As New List(Of String), clicked As Boolean = False, watch As Stopwatch = Stopwatch.StartNew(), seen As Stopwatch = Nothing
        ' A Windows Forms timer ticks on this UI thread, and modal loops opened on the same thread
        ' keep pumping its messages, so the tick keeps answering boxes and lookups opened modally
        ' from the menu; both objects are disposed once Application.Run returns.
        Using menu As New Energy_Trac.MenuFileTransfer, timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Each tick handles at most one form and then returns, checking message boxes
                    ' first, then a lookup, then the transmit screen; a second waiting form is
                    ' handled 100 ms later.
                    For Each f As Form In Application.OpenForms
                        ' A box whose DialogResult is already set is waiting to close, so skipping
                        ' it keeps the same text from being recorded twice.
                        If TypeOf f Is Energy_Trac.MessageBox AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                            texts.Add(f.Controls("lblMessage").Text)
                            ' Giving a modal form a DialogResult closes it; the value is copied
                            ' from btnButton1, the box's first button, so the answer is whatever
                            ' that button returns.
                            f.DialogResult = DirectCast(f.Controls.Find("btnButton1", True)(0), IButtonControl).DialogResult
                            Return
                        End If
                    Next
                    For Each f As Form In Application.OpenForms
                        If TypeOf f Is Energy_Trac.Lookup AndAlso f.Visible Then
                            ' view is typed Object, so RowCount and GetDataRow are bound late at
                            ' run time and the grid's type need not be named here.
                            Dim view As Object = Member(f, "grvLookup")
                            For r As Integer = 0 To view.RowCount - 1
                                Dim row As DataRow = view.GetDataRow(r)
                                ' VB's string = treats Nothing as an empty string, so with pick
                                ' left Nothing only a row with an empty file name would be ticked.
                                If CStr(row("Display-FileName")) = pick Then row("Select") = True
                            Next
                            ' btnSelect is clicked whether or not a row matched, so the lookup is
                            ' answered either way.
                            Member(f, "btnSelect").PerformClick()
                            Return
                        End If
                    Next
                    For Each f As Form In Application.OpenForms
                        If TypeOf f Is Energy_Trac.TransmitToOffice AndAlso f.Visible Then
                            ' the transport is chosen once the screen's Load (which lists the tables) is over
                            If seen Is Nothing Then seen = Stopwatch.StartNew()
                            ' With transport Nothing no button is clicked, and only the seconds
                            ' limit below can close the screen.
                            If transport IsNot Nothing AndAlso Not clicked AndAlso seen.Elapsed.TotalSeconds > 2 Then
                                clicked = True
                                ' The transport button is looked up by name as a DevExpress
                                ' BarItem; its click is queued with BeginInvoke so this tick
                                ' returns first, and the message boxes the transfer raises are
                                ' answered by later ticks while the click runs.
                                Dim btn = DirectCast(f.GetType().GetProperty(transport, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f), DevExpress.XtraBars.BarItem)
                                f.BeginInvoke(New MethodInvoker(AddressOf btn.PerformClick))
                            ElseIf watch.Elapsed.TotalSeconds > seconds Then
                                ' The limit counts from the start of Run (180 seconds by default),
                                ' so a transfer that never reaches its end still lets the menu
                                ' close.
                                f.Close()
                            End If
                            Return
                        End If
                    Next
                End Sub
            ' The work is queued from Shown so it runs after the menu has finished showing; the
            ' configuration is set only then, after the menu's own loading, so the menu's later
            ' reads see the test folders.
            AddHandler menu.Shown, Sub() menu.BeginInvoke(New MethodInvoker(
                Sub()
                    SetFolders(dir, drive)
                    Dim b = DirectCast(menu.GetType().GetProperty(menuButton, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), Control)
                    ' OnClick is protected, so it is invoked by reflection to raise Click as a
                    ' mouse click would; menu.Close runs only after that click handler returns,
                    ' and closing the menu ends Application.Run.
                    b.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(b, {EventArgs.Empty})
                    menu.Close()
                End Sub))
            timer.Start()
            ' Application.Run pumps this thread's messages until the menu closes, which is what
            ' lets the timer and the queued calls run.
            Application.Run(menu)
        End Using
        Return texts
    End Function

    ''' <summary>
    ''' Designer controls declared WithEvents compile in VB to properties over a hidden field, so
    ''' they are looked up with GetProperty, public or not; a wrong name gives Nothing from
    ''' GetProperty and a NullReferenceException on GetValue.
    ''' </summary>
    Private Shared Function Member(target As Object, name As String) As Object
        Return target.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(target)
    End Function

    ''' <summary>Writes psrupdat.zip into the office share with the given files.</summary>
    Private Shared Sub MakePsrupdat(dir As String, files As Dictionary(Of String, String))
        ' ZipArchiveMode.Create makes a new archive and throws if psrupdat.zip already exists,
        ' which each test's own folder rules out.
        Using zip As ZipArchive = ZipFile.Open(Path.Combine(dir, "office/officehost/driver01/psrupdat.zip"), ZipArchiveMode.Create)
            For Each kv In files
                ' In Create mode only one entry may be open for writing, and disposing the writer
                ' closes the entry's stream before the next CreateEntry.
                Using w As New StreamWriter(zip.CreateEntry(kv.Key).Open())
                    w.Write(kv.Value)
                End Using
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Receives one psrupdat.zip holding one file per supported layout, checks each lands in its
    ''' master table, then finds the received customers through the customer search.
    ''' </summary>
    <Fact>
    Public Sub ReceiveLoadsEachFileFormatIntoItsMasterTable()
        Dim dir As String = Configure()
        ' T26C2 exists beforehand with status H, so the receive must update it rather than insert
        ' it.
        StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, lname, chrStatusCode) VALUES ('T26C2', 'Old', 'H')")
        ' The entries cover a tab-separated file with a header row, comma-separated files with
        ' quoted fields (one field holding a comma), XML DataSet files and a headerless .dat file;
        ' the .dat file is the one the listing below expects to remain in the receive folder.
        MakePsrupdat(dir, New Dictionary(Of String, String) From {
            {"etcust.txt", "cust_id" & vbTab & "lname" & vbTab & "fname" & vbTab & "state" & vbCrLf &
                           "T26C1" & vbTab & "Tiller" & vbTab & "Ann" & vbTab & "IA" & vbCrLf &
                           "T26C2" & vbTab & "Tanner" & vbTab & "Bob" & vbTab & "NE" & vbCrLf},
            {"etstax.txt", "chrSalesTaxID,chrDescription" & vbCrLf & """T26S"",""Iowa, state""" & vbCrLf},
            {"etterms.xml", "<NewDataSet><etterms><chrTermsCode>T6</chrTermsCode><chrDescription>Net 26</chrDescription></etterms></NewDataSet>"},
            {"etloc.txt", "bp_no,bpname" & vbCrLf & """T26"",""Yard T""" & vbCrLf},
            {"etitm1.xml", "<NewDataSet><etitm1><initm>T26ITEM</initm><indesc>Diesel T</indesc></etitm1></NewDataSet>"},
            {"etftax.dat", """T26F"",""Fuel tax T""" & vbCrLf}})
        Try
            ' The receive opens the transfer screen, and the Network transport is clicked once it
            ' has loaded.
            Dim texts = Run(dir, "btnReceiveFromOffice", "btnNetwork")

            Assert.DoesNotContain(texts, Function(t) t.StartsWith("Primary table(s) without records"))
            Assert.Contains(texts, Function(t) t.StartsWith("The receive from office operation has completed."))
            ' tab file: rows added or updated, the status code the file does not carry kept
            Assert.Equal("Tiller", StandIn.Scalar("SELECT lname FROM tblMstCustomer WHERE cust_id = 'T26C1'"))
            ' CONCAT_WS joins the two columns with a bar, so one read shows the new name Tanner
            ' and the kept status H together.
            Assert.Equal("Tanner|H", StandIn.Scalar("SELECT CONCAT_WS('|', lname, chrStatusCode) FROM tblMstCustomer WHERE cust_id = 'T26C2'"))
            ' The quoted comma in Iowa, state stays inside the value and is not split into two
            ' fields.
            Assert.Equal("Iowa, state", StandIn.Scalar("SELECT chrDescription FROM tblMstSalesTax WHERE chrSalesTaxID = 'T26S'"))
            Assert.Equal("Net 26", StandIn.Scalar("SELECT chrDescription FROM tblMstTerms WHERE chrTermsCode = 'T6'"))
            Assert.Equal("Yard T", StandIn.Scalar("SELECT bpname FROM tblMstLocation WHERE bp_no = 'T26'"))
            Assert.Equal("Diesel T", StandIn.Scalar("SELECT indesc FROM tblMstItemMaster1 WHERE initm = 'T26ITEM'"))
            Assert.Equal("Fuel tax T", StandIn.Scalar("SELECT chrDescription FROM tblMstFuelTax WHERE chrFuelTaxID = 'T26F'"))
            ' the zip is kept for the next receive, the unzipped .txt/.xml files removed, the drive unmapped
            Assert.Equal({dir & "/receive/etftax.dat", dir & "/receive/psrupdat.zip"}, Directory.GetFiles(dir & "/receive").OrderBy(Function(f) f).ToArray())
            Assert.False(File.Exists(dir & "/Z"))
            ' F9 Customer finds the received customers
            Dim found As DataTable = Nothing
            ' The search is shown modally; its work is queued from Shown so the form is fully up
            ' before the find text is typed, the search clicked and the grid's DataTable taken,
            ' then it is closed.
            Using search As New Energy_Trac.CustomerSearch
                AddHandler search.Shown, Sub() search.BeginInvoke(New MethodInvoker(
                    Sub()
                        DirectCast(Member(search, "txtFindCustomer"), Control).Text = "T26C"
                        DirectCast(Member(search, "btnSearch"), Button).PerformClick()
                        found = DirectCast(DirectCast(Member(search, "grdFindCustomer"), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
                        search.Close()
                    End Sub))
                search.ShowDialog()
            End Using
            ' The grid's Customer Name reads first name, a space, then last name, as Ann Tiller
            ' for fname Ann and lname Tiller; the names are sorted so the order the search returns
            ' does not matter.
            Assert.Equal({"Ann Tiller", "Bob Tanner"}, found.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Customer Name"))).OrderBy(Function(n) n).ToArray())
        Finally
            ' Rows are removed even when an assertion fails; LIKE 'T26%' takes both received
            ' customers, including the one inserted first.
            StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id LIKE 'T26%'")
            StandIn.Execute("DELETE FROM tblMstSalesTax WHERE chrSalesTaxID = 'T26S'")
            StandIn.Execute("DELETE FROM tblMstTerms WHERE chrTermsCode = 'T6'")
            StandIn.Execute("DELETE FROM tblMstLocation WHERE bp_no = 'T26'")
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm = 'T26ITEM'")
            StandIn.Execute("DELETE FROM tblMstFuelTax WHERE chrFuelTaxID = 'T26F'")
        End Try
    End Sub

    <Fact>
    Public Sub ReceiveWithNoPsrupdatAtTheOfficeLoadsNothing()
        Dim dir As String = Configure()
        ' No MakePsrupdat call, so the share holds nothing to receive.
        Dim texts = Run(dir, "btnReceiveFromOffice", "btnNetwork")

        ' The whole list is compared, so the completion message must be the only box shown.
        Assert.Equal({"The receive from office operation has completed. Click Ok to return to the menu."}, texts.ToArray())
        ' Nothing is copied to the receive folder when the office has no zip.
        Assert.False(File.Exists(dir & "/receive/psrupdat.zip"))
    End Sub

    <Fact>
    Public Sub ReceiveWithANewerProgramPackageRunsItInsteadOfFinishing()
        Dim dir As String = Configure()
        ' installed is the program's own folder, where a newer package is expected to be copied
        ' before it is run.
        Dim installed As String = Path.Combine(Application.StartupPath, "ETUpdate.msi")
        ' The installed version is kept to be restored in Finally, since the steps below overwrite
        ' it.
        Dim version As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'versionnumber'")
        MakePsrupdat(dir, New Dictionary(Of String, String) From {{"etstax.txt", "chrSalesTaxID,chrDescription" & vbCrLf & """T26S"",""Iowa""" & vbCrLf}})
        ' The package file in the share carries tab-separated Property and Value lines with
        ' ProductVersion 2.1.7, which the receive compares with tblMstConfig's versionnumber.
        File.WriteAllText(Path.Combine(dir, "office/officehost/driver01/ETUpdate.msi"), "Property" & vbTab & "Value" & vbLf & "ProductVersion" & vbTab & "2.1.7" & vbLf)
        Try
            ' 2.1.6 installed: the package's 2.1.7 is newer, so it is copied beside the program and run
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = '2.1.6' WHERE chrID = 'versionnumber'")
            ' Drive T: is passed instead of a path under dir; seconds is cut to 60 where the
            ' completion message is not expected, and the default is kept where it is.
            Dim texts = Run(dir, "btnReceiveFromOffice", "btnNetwork", drive:="T:", seconds:=60)
            Assert.DoesNotContain(texts, Function(t) t.StartsWith("The receive from office operation has completed."))
            ' The copy beside the program has the same text as the one in the receive folder.
            Assert.Equal(File.ReadAllText(dir & "/receive/ETUpdate.msi"), File.ReadAllText(installed))
            ' The copy is removed so the next step's File.Exists check shows whether that step
            ' copied it again.
            File.Delete(installed)

            ' 2.1.7 installed: nothing newer, the receive finishes
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = '2.1.7' WHERE chrID = 'versionnumber'")
            texts = Run(dir, "btnReceiveFromOffice", "btnNetwork", drive:="T:")
            Assert.Contains(texts, Function(t) t.StartsWith("The receive from office operation has completed."))
            Assert.False(File.Exists(installed))

            ' 2.1.10 installed: versions are compared part by part, so the package's 2.2.0 is newer
            File.WriteAllText(Path.Combine(dir, "office/officehost/driver01/ETUpdate.msi"), "Property" & vbTab & "Value" & vbLf & "ProductVersion" & vbTab & "2.2.0" & vbLf)
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = '2.1.10' WHERE chrID = 'versionnumber'")
            texts = Run(dir, "btnReceiveFromOffice", "btnNetwork", drive:="T:", seconds:=60)
            Assert.DoesNotContain(texts, Function(t) t.StartsWith("The receive from office operation has completed."))
            Assert.True(File.Exists(installed))
        Finally
            ' The saved version goes back through parameter @p0.
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'versionnumber'", version)
            StandIn.Execute("DELETE FROM tblMstSalesTax WHERE chrSalesTaxID = 'T26S'")
            File.Delete(installed)
        End Try
    End Sub

    <Fact>
    Public Sub TransmitSendsTheRowsNotYetSentMarksThemAndKeepsTheFilesForResend()
        Dim dir As String = Configure()
        ' The transfer and the tank inventory row are dated today through @p0 and carry driver
        ' T26, so the first transmit picks them up.
        StandIn.Execute("INSERT INTO tblDrvTransfers (ticket_no, tran_type, item_no, quantity, from_loc, to_loc, tdate, driver_no) VALUES ('T26000001', 'TRANSFER', 'T26ITEM', 125.5, 'T26', 'T27', @p0, 'T26')", Date.Today)
        StandIn.Execute("INSERT INTO tblTankInventory (chrDriverID, item_no, beg_inv) VALUES ('T26', 'T26ITEM', 900)")
        Try
            Dim texts = Run(dir, "btnTransmit", "btnNetwork")

            ' The transfer file is named by today's date in yyMMdd form, TRN and the driver's
            ' extension; the tank inventory file below uses INVT in the same place.
            Dim name As String = Date.Today.ToString("yyMMdd") & "TRN.T26"
            Dim sent As String = File.ReadAllText(Path.Combine(dir, "office/officehost/driver01", name))
            ' Text fields go quoted and the quantity 125.5 unquoted, in the column order ticket,
            ' type, item, quantity.
            Assert.Contains("""T26000001"",""TRANSFER"",""T26ITEM"",125.5", sent)
            ' The date is written quoted in MM/dd/yyyy form.
            Assert.Contains("""" & Date.Today.ToString("MM/dd/yyyy") & """", sent)
            Assert.Equal(sent, File.ReadAllText(Path.Combine(dir, "resend", name)))
            ' transmitd is set on the sent row, which is what leaves it out of the next transmit.
            Assert.True(CBool(StandIn.Scalar("SELECT transmitd FROM tblDrvTransfers WHERE ticket_no = 'T26000001'")))

            ' the next transmit sends only the transfer made since; the tank inventory (no transmitd) goes whole again
            StandIn.Execute("INSERT INTO tblDrvTransfers (ticket_no, tran_type, item_no, quantity, from_loc, to_loc, tdate, driver_no) VALUES ('T26000002', 'TRANSFER', 'T26ITEM', 7, 'T26', 'T27', @p0, 'T26')", Date.Today)
            ' A second transmit on the same day writes the same file name again, so the share's
            ' file now holds only this transmit's rows.
            Run(dir, "btnTransmit", "btnNetwork")
            sent = File.ReadAllText(Path.Combine(dir, "office/officehost/driver01", name))
            Assert.Contains("""T26000002""", sent)
            Assert.DoesNotContain("""T26000001""", sent)
            ' The tank inventory file carries driver, item and the 900 from beg_inv.
            Assert.Contains("""T26"",""T26ITEM"",900", File.ReadAllText(Path.Combine(dir, "office/officehost/driver01", Date.Today.ToString("yyMMdd") & "INVT.T26")))
        Finally
            StandIn.Execute("DELETE FROM tblDrvTransfers WHERE ticket_no IN ('T26000001', 'T26000002')")
            StandIn.Execute("DELETE FROM tblTankInventory WHERE chrDriverID = 'T26'")
        End Try
    End Sub

    <Fact>
    Public Sub ATransmittedInvoiceIsNoLongerOfferedToVoidAndTheMonthClosePurgesIt()
        Dim dir As String = Configure()
        ' Ticket T26000003 gets a header, a detail line, a tax line of 1.8 and a discount line of
        ' -0.3, all dated today for driver T26.
        StandIn.Execute("INSERT INTO tblDrvBillingHeader (ticket_no, bdate, driver_no, patr_no, amount) VALUES ('T26000003', @p0, 'T26', 'T26CUST', 30)", Date.Today)
        StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, sdate, patr_no, item_no, quantity, amount) VALUES ('T26000003', @p0, 'T26CUST', 'T26ITEM', 10, 30)", Date.Today)
        StandIn.Execute("INSERT INTO tblDrvSalesTax (ticket_no, sdate, amount) VALUES ('T26000003', @p0, 1.8)", Date.Today)
        StandIn.Execute("INSERT INTO tblDrvSalesDiscount (ticket_no, sdate, amount) VALUES ('T26000003', @p0, -0.3)", Date.Today)
        Try
            Run(dir, "btnTransmit", "btnNetwork")
            ' AGRIS (as shipped) is not sent the ticket's tax and discount lines; a ticket written since is not sent at all.
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT (SELECT SUM(transmitd) FROM tblDrvSalesTax WHERE ticket_no = 'T26000003') + (SELECT SUM(transmitd) FROM tblDrvSalesDiscount WHERE ticket_no = 'T26000003')")))
            ' T26000004 and its tax line are written only after the transmit, so that transmit
            ' never saw them.
            StandIn.Execute("INSERT INTO tblDrvBillingHeader (ticket_no, bdate, driver_no, patr_no, amount) VALUES ('T26000004', @p0, 'T26', 'T26CUST', 30)", Date.Today)
            StandIn.Execute("INSERT INTO tblDrvSalesTax (ticket_no, sdate, amount) VALUES ('T26000004', @p0, 1.8)", Date.Today)

            Dim ds As New DataSet, msg As String = ""
            ' GetVoidInvoiceList fills tblVoidInvoiceList in ds and reports through its result and
            ' msg.
            Assert.True(New RenroRia.clsInvoice().GetVoidInvoiceList(ds, msg))
            Assert.DoesNotContain(ds.Tables("tblVoidInvoiceList").Rows.Cast(Of DataRow), Function(r) Trim(CStr(r("ticket_no"))) = "T26000003")
            ' Close Current Month's purge (CloseCurrentMonthBusiness calls it so)
            Assert.True(New RenroRia.clsEndOfDay().DeleteMonthEndData("T26", msg))
            ' The purge removes the sent ticket's header and detail rows.
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT (SELECT COUNT(*) FROM tblDrvBillingHeader WHERE ticket_no = 'T26000003') + (SELECT COUNT(*) FROM tblDrvBillingDetail WHERE ticket_no = 'T26000003')")))
            ' the sent ticket's tax and discount lines go with it, the unsent ticket keeps its own
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT (SELECT COUNT(*) FROM tblDrvSalesTax WHERE ticket_no = 'T26000003') + (SELECT COUNT(*) FROM tblDrvSalesDiscount WHERE ticket_no = 'T26000003')")))
            ' The unsent ticket's single tax line is still there.
            Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvSalesTax WHERE ticket_no = 'T26000004'")))
        Finally
            StandIn.Execute("DELETE FROM tblDrvBillingHeader WHERE ticket_no IN ('T26000003', 'T26000004')")
            StandIn.Execute("DELETE FROM tblDrvBillingDetail WHERE ticket_no = 'T26000003'")
            StandIn.Execute("DELETE FROM tblDrvSalesTax WHERE ticket_no IN ('T26000003', 'T26000004')")
            StandIn.Execute("DELETE FROM tblDrvSalesDiscount WHERE ticket_no = 'T26000003'")
        End Try
    End Sub

    <Fact>
    Public Sub RetransmitSendsTheDayPickedFromTheResendFolder()
        Dim dir As String = Configure()
        ' The resend folder holds two files of one day and one of another, and the send folder one
        ' more file of a third day; none of it is in the share yet.
        Directory.CreateDirectory(dir & "/resend")
        Directory.CreateDirectory(dir & "/send")
        File.WriteAllText(dir & "/resend/261201TRN.T26", """T26000002""")
        File.WriteAllText(dir & "/resend/261201INV.T26", """T26000003""")
        File.WriteAllText(dir & "/resend/261130TRN.T26", """T26000001""")
        File.WriteAllText(dir & "/send/261129TRN.T26", "")
        ' The lookup row whose file name is 261201TRN.T26 is ticked.
        Dim texts = Run(dir, "btnRetransmit", "btnNetwork", "261201TRN.T26")

        ' the picked file's day goes (every file of it), the send folder is emptied, the resend folder kept
        Dim office As String = Path.Combine(dir, "office/officehost/driver01")
        ' No message box is shown at all during the retransmit.
        Assert.Empty(texts)
        Assert.Equal("""T26000002""", File.ReadAllText(Path.Combine(office, "261201TRN.T26")))
        ' The INV file was not picked but shares the picked file's date prefix, so it is sent too.
        Assert.True(File.Exists(Path.Combine(office, "261201INV.T26")))
        Assert.False(File.Exists(Path.Combine(office, "261130TRN.T26")))
        ' The file in the send folder is not sent, though the send folder ends up empty.
        Assert.False(File.Exists(Path.Combine(office, "261129TRN.T26")))
        Assert.Empty(Directory.GetFiles(dir & "/send"))
        ' All three resend files stay where they were.
        Assert.Equal(3, Directory.GetFiles(dir & "/resend").Length)
    End Sub

    <Fact>
    Public Sub DeleteLocalDataFileRemovesPsrupdat()
        Dim dir As String = Configure()
        Directory.CreateDirectory(dir & "/receive")
        File.WriteAllText(dir & "/receive/psrupdat.zip", "")
        ' No transport is passed; the delete's messages are each answered with the box's first
        ' button.
        Dim texts = Run(dir, "btnDeleteLocalFile", Nothing)

        Assert.Equal("The local data file has been deleted.", texts.Last())
        Assert.False(File.Exists(dir & "/receive/psrupdat.zip"))
    End Sub
    <Fact>
    Public Sub TheReceivedCustomersOfEachStateListedAreKeptForTheDriver()
        ' Three customers, one each in IA, NE and KS.
        StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, state) VALUES ('F26C1', 'IA'), ('F26C2', 'NE'), ('F26C3', 'KS')")
        Dim transfer As New RenroRia.clsFileTransfer, msg As String = ""
        Try
            ' ONLY with the state list IAORNE marks the IA and NE customers Y and the KS customer
            ' N; msg is the assertion's message on failure.
            Assert.True(transfer.UpdateCustomerIncludeExclude("IAORNE", "ONLY", "", "", msg), msg)
            Assert.Equal({"Y", "Y", "N"}, {"F26C1", "F26C2", "F26C3"}.Select(Function(c) CStr(StandIn.Scalar("SELECT chrInclude FROM tblMstCustomer WHERE cust_id = @p0", c))).ToArray())
            ' The setup screen's codes: EX leaves the state's customers out
            Assert.True(transfer.UpdateCustomerIncludeExclude("IA", "EX", "", "", msg), msg)
            ' EX with IA turns the IA customer to N and sets the other states' customers to Y, the
            ' KS one included.
            Assert.Equal({"N", "Y", "Y"}, {"F26C1", "F26C2", "F26C3"}.Select(Function(c) CStr(StandIn.Scalar("SELECT chrInclude FROM tblMstCustomer WHERE cust_id = @p0", c))).ToArray())
        Finally
            ' The call with every argument empty runs before the rows are deleted; its result is
            ' not checked.
            transfer.UpdateCustomerIncludeExclude("", "", "", "", msg)
            StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id IN ('F26C1', 'F26C2', 'F26C3')")
        End Try
    End Sub

End Class
