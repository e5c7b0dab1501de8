Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Transfers and line flushes (Invoicing › Inter-Department Transfer), loading the tank wagon at a
''' bulk plant and reprinting its bill of lading (Load Fuel), as the menus open them. The truck is
''' Q01, the bulk plant Q02, the items Q20A and Q20B.
''' </summary>
Public Class TransferLoadTests
    Implements IClassFixture(Of StandIn)

    Private Shared ReadOnly Spool As String = Path.Combine(Path.GetTempPath(), "Q20spool")
    Private Const Printer As String = "Q20PRN"

    Private Shared ReadOnly Property Config As RenroRia.clsConfiguration
        Get
            Return CType(GetType(Energy_Trac.Menu).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing), RenroRia.clsConfiguration)
        End Get
    End Property

    ''' <summary>The rows and settings every test here starts from (the settings only in memory).</summary>
    Private Shared Sub Prepare()
        Cleanup()
        Numbers = {StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tran'"), StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_ladr'")}
        StandIn.Execute("INSERT INTO tblMstItemMaster1 (initm, indesc, epa_group) VALUES ('Q20A', 'Q20 Diesel', 'UN1202, Diesel Fuel, 3, PG III'), ('Q20B', 'Q20 Gasoline', 'UN1203, Gasoline, 3, PG II')")
        StandIn.Execute("INSERT INTO tblMstLocation (bp_no, bpname, city, state) VALUES ('Q01', 'Q20 Truck', NULL, NULL), ('Q02', 'Q20 Bulk Plant', 'Quincy', 'IL')")
        Config.LaptopConfiguration()
        Config.DriverID = "Q01"
        Config.DriverName = "Quinn"
        Config.TransferID = "Q20T00010"
        Config.BillOfLadingID = "Q20L00010"
        Config.BillingDate = Date.Today
        Config.PrinterName = Printer
        Config.NumberOfMeters = 0
        Config.MeterType = 0
        Config.MeterReconcilation = "N"
        Config.ShowShortCutKey = False
        Environment.SetEnvironmentVariable("SPOOL_ROOT", Spool)
        If Directory.Exists(Spool) Then Directory.Delete(Spool, True)
        ' PrintArchive files into the base directory and the folder's name joined as they are; the
        ' program's base directory ends in a separator and is its start-up path, the test host's is
        ' neither, so here that name ("...DebugTransfers") is linked to the folder the re-print and
        ' the void read (Transfers beside the start-up path).
        Dim transfers As String = Path.Combine(Application.StartupPath, "Transfers")
        Directory.CreateDirectory(transfers)
        If Filed("Transfers") <> transfers & Path.DirectorySeparatorChar Then
            Using p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("sh", "-c '[ -L ""$1"" ] || { rm -rf ""$1""; ln -s ""$2"" ""$1""; }' sh """ & Filed("Transfers").TrimEnd("/"c) & """ """ & transfers & """") With {.UseShellExecute = False})
                p.WaitForExit()
            End Using
        End If
        For Each folder In {"Transfers", "BOL"}
            Dim folderPath As String = Path.Combine(Application.StartupPath, folder)
            If Directory.Exists(folderPath) Then
                For Each f In Directory.GetFiles(folderPath, "Q20*", SearchOption.AllDirectories)
                    File.Delete(f)
                Next
            End If
        Next
    End Sub

    ''' <summary>The folder PrintArchive files into (the base directory and the name, as it joins them).</summary>
    Private Shared Function Filed(folder As String) As String
        Return AppDomain.CurrentDomain.BaseDirectory & folder & "/"
    End Function

    Private Shared Numbers As Object()

    Private Shared Sub Cleanup()
        StandIn.Execute("DELETE FROM tblDrvTransfers WHERE ticket_no LIKE 'Q20%'")
        StandIn.Execute("DELETE FROM tblDrvBillingDetail WHERE ticket_no LIKE 'Q20%'")
        StandIn.Execute("DELETE FROM tblTankInventory WHERE chrDriverID = 'Q01'")
        StandIn.Execute("DELETE FROM tblBillOfLadingDetail WHERE ticket_no LIKE 'Q20%'")
        StandIn.Execute("DELETE FROM tblBillOfLading WHERE ticket_no LIKE 'Q20%'")
        StandIn.Execute("DELETE FROM tblTicketNumbers WHERE chrTicketID LIKE 'Q20%'")
        ' The transfer and bill of lading numbers the tests took are put back as they were.
        If Numbers IsNot Nothing Then StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = CASE chrID WHEN 'last_tran' THEN @p0 ELSE @p1 END WHERE chrID IN ('last_tran', 'last_ladr')", Numbers(0), Numbers(1))
        StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = '0' WHERE chrID IN ('last_tran', 'last_ladr') AND chrParamValue LIKE 'Q20%'")
        StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm LIKE 'Q20%'")
        StandIn.Execute("DELETE FROM tblMstLocation WHERE bp_no IN ('Q01', 'Q02')")
    End Sub

    Private Shared Function Member(target As Object, name As String) As Object
        Return target.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(target)
    End Function

    ''' <summary>
    ''' Runs the menu form and, while it runs, answers what comes up as a user would: each project
    ''' message box takes the next answer (its text is kept), each lookup the next pick (the row
    ''' holding that value, ticked and chosen), and otherwise the next step runs once it returns True.
    ''' With press, a lookup's Select is pressed with the mouse on its bar and released on the next tick
    ''' where it was pressed, on the bar of the form then there.
    ''' </summary>
    Private Shared Function Drive(menu As Form, answers As DialogResult(), picks As String(), steps As Func(Of Boolean)(), Optional press As Boolean = False) As List(Of String)
        Dim texts As New List(Of String)
        Dim a As New Queue(Of DialogResult)(answers), p As New Queue(Of String)(picks), s As New Queue(Of Func(Of Boolean))(steps)
        Dim deadline As Date = Date.Now.AddSeconds(60)
        Dim pressed As Drawing.Point? = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    timer.Stop()
                    Try
                        If Date.Now > deadline Then
                            Application.Exit()
                            Return
                        End If
                        If pressed.HasValue Then
                            Dim under = Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Visible).SelectMany(Function(o) Strips(o)).LastOrDefault(Function(b) b.RectangleToScreen(b.ClientRectangle).Contains(pressed.Value))
                            Dim at As Drawing.Point = pressed.Value
                            If under IsNot Nothing Then under.BeginInvoke(New MethodInvoker(Sub() Mouse(under, at, "OnMouseUp")))
                            pressed = Nothing
                            Return
                        End If
                        For Each f As Form In Application.OpenForms
                            If Not f.Visible Then Continue For
                            If TypeOf f Is Energy_Trac.MessageBox Then
                                texts.Add(f.Controls("lblMessage").Text)
                                f.DialogResult = If(a.Count > 0, a.Dequeue(), DialogResult.OK)
                                Return
                            End If
                            ' A box a pressed list shows (over the list) is answered first.
                            If TypeOf f Is Energy_Trac.Lookup AndAlso Not Application.OpenForms.OfType(Of Energy_Trac.MessageBox)().Any(Function(b) b.Visible) Then
                                Dim view As Object = Member(f, "grvLookup")
                                Dim table As DataTable = CType(CType(Member(f, "grdLookUp"), Object).DataSource, DataTable)
                                Dim pick As String = If(p.Count > 0, p.Dequeue(), "")
                                For r As Integer = 0 To view.RowCount - 1
                                    Dim row As DataRow = view.GetDataRow(r)
                                    If row.ItemArray.Any(Function(v) Not IsDBNull(v) AndAlso CStr(v).Trim = pick) Then
                                        view.FocusedRowHandle = r
                                        row("Select") = True
                                    End If
                                Next
                                If press Then
                                    Dim caption As String = Member(f, "btnSelect").Caption
                                    Dim bar = Strips(f).First(Function(b) b.Items.Cast(Of ToolStripItem)().Any(Function(i) i.Text = caption))
                                    Dim bounds = bar.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = caption).Bounds
                                    Dim at = bar.PointToScreen(New Drawing.Point(bounds.X + bounds.Width \ 2, bounds.Y + bounds.Height \ 2))
                                    pressed = at
                                    bar.BeginInvoke(New MethodInvoker(Sub() Mouse(bar, at, "OnMouseDown")))
                                Else
                                    Member(f, "btnSelect").PerformClick()
                                End If
                                Return
                            End If
                        Next
                        If s.Count > 0 AndAlso s.Peek()() Then s.Dequeue()
                        If s.Count = 0 Then menu.Close()
                    Finally
                        timer.Start()
                    End Try
                End Sub
            timer.Start()
            Application.Run(menu)
        End Using
        Return texts
    End Function

    ''' <summary>The bars (ToolStrips) of a form.</summary>
    Private Shared Iterator Function Strips(c As Control) As IEnumerable(Of ToolStrip)
        For Each inner As Control In c.Controls
            If TypeOf inner Is ToolStrip Then Yield DirectCast(inner, ToolStrip)
            For Each b In Strips(inner)
                Yield b
            Next
        Next
    End Function

    ''' <summary>The left button at a screen point of a bar: the pointer moved there, then the press or release (OnMouseDown, OnMouseUp).</summary>
    Private Shared Sub Mouse(bar As ToolStrip, screen As Drawing.Point, action As String)
        Dim at = bar.PointToClient(screen)
        For Each name In {"OnMouseMove", action}
            GetType(ToolStrip).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(bar, {New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0)})
        Next
    End Sub

    Private Shared Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>A step that clicks a menu button once the menu is on top.</summary>
    Private Shared Function ClickMenu(menu As Form, button As String) As Func(Of Boolean)
        Return Function()
                   If Not menu.Visible OrElse Application.OpenForms.Count > 1 Then Return False
                   menu.BeginInvoke(New MethodInvoker(Sub() CType(Member(menu, button), Button).PerformClick()))
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' A step that waits for the menu to be on top again (the screen it opened closed), seen on two
    ''' ticks so that the screen's modal loop has ended before the menu is closed.
    ''' </summary>
    Private Shared Function BackTo(menu As Form) As Func(Of Boolean)
        Dim seen As Integer = 0
        Return Function()
                   seen = If(Application.OpenForms.Count = 1, seen + 1, 0)
                   Return seen > 1
               End Function
    End Function

    ''' <summary>Steps that enter quantities (and add the next item) on the transfer screen, then save.</summary>
    Private Shared Function TicketSteps(quantities As String()) As Func(Of Boolean)()
        Dim steps As New List(Of Func(Of Boolean))
        For k As Integer = 0 To quantities.Length - 1
            Dim q As String = quantities(k), last As Boolean = k = quantities.Length - 1
            steps.Add(Function()
                          Dim t = Shown(Of Energy_Trac.TransferTicketWrite)()
                          If t Is Nothing OrElse Application.OpenForms.Count > 2 Then Return False
                          CType(Member(t, "txtQuantity"), Control).Text = q
                          t.BeginInvoke(New MethodInvoker(Sub() Member(t, If(last, "btnSave", "btnAdd")).PerformClick()))
                          Return True
                      End Function)
        Next
        Return steps.ToArray()
    End Function

    <Fact>
    Public Sub ATransferOfTwoItemsFromTheTruckIsSavedPrintedAndFiled()
        Prepare()
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnWriteTransferTicket")}
                steps.AddRange(TicketSteps({"100", "25.5"}))
                steps.Add(BackTo(menu))
                ' Source Q01 (the truck), destination Q02, items Q20A then Q20B; the save is confirmed.
                Dim texts = Drive(menu, {DialogResult.Yes}, {"Q01", "Q02", "Q20A", "Q20B"}, steps.ToArray())
                Assert.Equal({"Is this information correct?"}, texts)
            End Using
            ' Out of the truck: positive quantities, the truck's inventory goes down by what left.
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'Q20T00011' AND item_no = 'Q20A' AND from_loc = 'Q01' AND to_loc = 'Q02' AND tran_type = 'TRN'")))
            Assert.Equal(25.5D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'Q20T00011' AND item_no = 'Q20B'")))
            Assert.Equal(-25.5D, CDec(StandIn.Scalar("SELECT end_inv FROM tblTankInventory WHERE chrDriverID = 'Q01' AND item_no = 'Q20B'")))
            Assert.Equal("Q20T00011", CStr(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tran'")))
            Assert.Equal("Q20T00011", Config.TransferID)
            ' Printed to the spool and filed in Transfers\.
            Dim printed As String = SpoolFiles().Single()
            Assert.Contains("INTER-COMPANY TRANSFER", printed)
            Assert.Contains("Q20 Gasoline", printed)
            Assert.Single(Directory.GetFiles(DocumentFolder("Transfers"), "Q20T00011_Q01 - Transfer *.prn"))
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub ALineFlushIsRecordedOnTheTruckPrintedAndFiled()
        Prepare()
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnRecordLineFlushPumpAround")}
                steps.AddRange(TicketSteps({"40"}))
                steps.Add(BackTo(menu))
                ' The driver Q01 (no destination: the product goes round to where it came from), item Q20A.
                Dim texts = Drive(menu, {DialogResult.Yes}, {"Q01", "Q20A"}, steps.ToArray())
                Assert.Equal({"Is this information correct?"}, texts)
            End Using
            ' A line flush (LFH) from and to the truck: into the truck counts negative; the inventory stays.
            Assert.Equal(-40D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'Q20T00011' AND item_no = 'Q20A' AND from_loc = 'Q01' AND to_loc = 'Q01' AND to_sub_loc = 'LFH' AND tran_type = 'LFH'")))
            Assert.Null(StandIn.Scalar("SELECT end_inv FROM tblTankInventory WHERE chrDriverID = 'Q01'"))
            Assert.Contains("LINE FLUSH/PUMP AROUND", SpoolFiles().Single())
            Assert.Single(Directory.GetFiles(DocumentFolder("Transfers"), "Q20T00011_Q01 - Line Flush *.prn"))
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub AWrittenTransferIsReprintedFromTransfers()
        Prepare()
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnWriteTransferTicket")}
                steps.AddRange(TicketSteps({"12"}))
                steps.Add(ClickMenu(menu, "btnReprintTransferTicket"))
                steps.Add(Closed("Transfer Ticket reprint complete"))
                steps.Add(BackTo(menu))
                Dim texts = Drive(menu, {DialogResult.Yes}, {"Q01", "Q02", "Q20A", "Q20T00011"}, steps.ToArray())
                Assert.Equal({"Is this information correct?"}, texts)
            End Using
            ' The filed copy, marked as a re-print, goes to the printer again.
            Dim printed = SpoolFiles()
            Assert.Equal(2, printed.Length)
            Assert.DoesNotContain("*****RE-PRINT*****", printed(0))
            Assert.Contains("*****RE-PRINT*****", printed(1))
            Assert.Contains("INTER-COMPANY TRANSFER", printed(1))
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub ALineFlushIsVoidedWithItsMeterRecordAndFiledUnderVoid()
        Prepare()
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnRecordLineFlushPumpAround")}
                steps.AddRange(TicketSteps({"7"}))
                ' The line flush's meter reading (as a metered line flush keeps it), then 6 Void Line Flush.
                steps.Add(Function()
                              If Application.OpenForms.Count > 1 Then Return False
                              StandIn.Execute("INSERT INTO tblMeterRecord (TicketNo, Type, ItemID, EndGallons) VALUES ('Q20T00011', 'LFT', 'Q20A', 7)")
                              Return True
                          End Function)
                steps.Add(ClickMenu(menu, "btnVoidLineFlushTicket"))
                steps.Add(Closed("voids complete"))
                steps.Add(BackTo(menu))
                Dim texts = Drive(menu, {DialogResult.Yes}, {"Q01", "Q20A", "Q20T00011"}, steps.ToArray())
                Assert.Equal({"Is this information correct?"}, texts)
            End Using
            Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvTransfers WHERE ticket_no = 'Q20T00011' AND void = 1")))
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblMeterRecord WHERE TicketNo = 'Q20T00011'")))
            ' Moved into Transfers\Void with the VOID banner and printed so.
            Assert.Empty(Directory.GetFiles(DocumentFolder("Transfers"), "Q20T00011_*"))
            Dim voided As String = Directory.GetFiles(Path.Combine(DocumentFolder("Transfers"), "Void"), "Q20T00011_Q01 - Line Flush *.prn").Single()
            Assert.Contains("*****VOID*****", File.ReadAllText(voided))
            Dim printed = SpoolFiles()
            Assert.Equal(2, printed.Length)
            Assert.Contains("*****VOID*****", printed(1))
        Finally
            StandIn.Execute("DELETE FROM tblMeterRecord WHERE TicketNo LIKE 'Q20%'")
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub AVoidedTransferPutsBackWhatItTookOffTheTruck()
        Prepare()
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnWriteTransferTicket")}
                steps.AddRange(TicketSteps({"100"}))
                steps.Add(ClickMenu(menu, "btnVoidTransferTicket"))
                steps.Add(Closed("voids complete"))
                steps.Add(BackTo(menu))
                Dim texts = Drive(menu, {DialogResult.Yes}, {"Q01", "Q02", "Q20A", "Q20T00011"}, steps.ToArray())
                Assert.Equal({"Is this information correct?"}, texts)
            End Using
            Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvTransfers WHERE ticket_no = 'Q20T00011' AND void = 1")))
            Assert.Equal("0.00 0.00", CStr(StandIn.Scalar("SELECT CONCAT_WS(' ', transferred, end_inv) FROM tblTankInventory WHERE chrDriverID = 'Q01' AND item_no = 'Q20A'")))
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub ATransferWithNoQuantityGivesTheNotANumberMessage()
        Prepare()
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnWriteTransferTicket")}
                steps.AddRange(TicketSteps({""}))
                ' Still on the screen after the message: closing it asks whether to drop the transfer.
                steps.Add(Function()
                              Dim t = Shown(Of Energy_Trac.TransferTicketWrite)()
                              If t Is Nothing OrElse Application.OpenForms.Count > 2 Then Return False
                              t.BeginInvoke(New MethodInvoker(Sub() Member(t, "btnClose").PerformClick()))
                              Return True
                          End Function)
                steps.Add(BackTo(menu))
                Dim texts = Drive(menu, {DialogResult.OK, DialogResult.Yes}, {"Q01", "Q02", "Q20A"}, steps.ToArray())
                Assert.Equal("The quantity is not a number. If there is no amount required, enter a zero. Please try again.", texts(0))
                Assert.StartsWith("The transfer data has not been saved.", texts(1))
            End Using
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvTransfers WHERE ticket_no LIKE 'Q20%'")))
            Assert.Empty(SpoolFiles())
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub TwoProductsAreLoadedAtTheBulkPlantTheBillOfLadingPrintedAndFiledAndTheJournalAccountsForEveryGallon()
        ' The load after the day's sale and transfer, then before them.
        For Each loadFirst As Boolean In {False, True}
            Prepare()
            ' Q20A begins the day at 1000 (as the day close leaves it); a sale of 150 and a transfer of
            ' 100 take it off the truck as an invoice line and a transfer ticket do.
            StandIn.Execute("INSERT INTO tblTankInventory (chrDriverID, item_no, beg_inv, open_inv, end_inv) VALUES ('Q01', 'Q20A', 1000, 1000, 1000)")
            Dim sellAndTransfer = Sub()
                                      StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, sdate, item_no, quantity, amount) VALUES ('Q20I00001', @p0, 'Q20A', 150, 450)", Date.Today)
                                      StandIn.Execute("INSERT INTO tblDrvTransfers (ticket_no, tran_type, item_no, quantity, from_loc, to_loc, tdate) VALUES ('Q20T00001', 'TRN', 'Q20A', 100, 'Q01', 'Q02', @p0)", Date.Today)
                                      StandIn.Execute("UPDATE tblTankInventory SET sold = 150, transferred = 100, end_inv = end_inv - 250 WHERE chrDriverID = 'Q01' AND item_no = 'Q20A'")
                                  End Sub
            Try
                If Not loadFirst Then sellAndTransfer()
                Using menu As New Energy_Trac.MenuLoadFuel
                    Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnLoadTankwagon"), AddItem(), LoadAndSave()}
                    steps.Add(BackTo(menu))
                    ' Bulk plant Q02, item Q20B added to the truck; the save is confirmed.
                    Dim texts = Drive(menu, {DialogResult.Yes}, {"Q02", "Q20B"}, steps.ToArray())
                    Assert.Equal({"Is this information correct?"}, texts)
                End Using
                ' Q20A: 1000 or 750 on the truck, 500 loaded, 20 returned; Q20B new, 300 loaded.
                Dim before As Integer = If(loadFirst, 1000, 750)
                Assert.Equal("1000.00 500.00 20.00 " & (before + 480) & ".00 Q02 Q20L00011", CStr(StandIn.Scalar("SELECT CONCAT_WS(' ', beg_inv, loaded, returned, end_inv, bp_no, ticket_no) FROM tblTankInventory WHERE chrDriverID = 'Q01' AND item_no = 'Q20A'")))
                Assert.Equal(300D, CDec(StandIn.Scalar("SELECT end_inv FROM tblTankInventory WHERE chrDriverID = 'Q01' AND item_no = 'Q20B'")))
                Assert.Equal("Q02", CStr(StandIn.Scalar("SELECT bp_no FROM tblBillOfLading WHERE ticket_no = 'Q20L00011' AND chrDriverID = 'Q01'")))
                Assert.Equal(before & ".00 " & (before + 480) & ".00", CStr(StandIn.Scalar("SELECT CONCAT_WS(' ', beg_inv, end_inv) FROM tblBillOfLadingDetail WHERE ticket_no = 'Q20L00011' AND item_no = 'Q20A'")))
                Assert.Equal(2, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblBillOfLadingDetail WHERE ticket_no = 'Q20L00011'")))
                Assert.Equal("Q20L00011", CStr(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_ladr'")))
                ' Printed and filed as PDF in BOL\.
                Dim printed As String = SpoolFiles().Single()
                Assert.Contains("BILL OF LADING", printed)
                Assert.Contains("Q20 Gasoline", printed)
                Assert.Contains("UN1202, Diesel Fuel, 3, PG III", printed)
                Assert.Single(Directory.GetFiles(DocumentFolder("BOL"), "Q20L00011_Q02 - Bill of Lading *.pdf"))

                If loadFirst Then sellAndTransfer()
                ' End of Day › Print Daily Sales Journal: nothing over or short whichever came first;
                ' with the load last, printed again after one more sale of 10, as nothing was measured.
                For Each sold As Integer In If(loadFirst, {150}, {150, 160})
                    If sold = 160 Then
                        StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, sdate, item_no, quantity, amount) VALUES ('Q20I00002', @p0, 'Q20A', 10, 30)", Date.Today)
                        StandIn.Execute("UPDATE tblTankInventory SET sold = sold + 10, end_inv = end_inv - 10 WHERE chrDriverID = 'Q01' AND item_no = 'Q20A'")
                    End If
                    Dim count As Integer = SpoolFiles().Length
                    Using menu As New Energy_Trac.MenuEndOfDay
                        Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnPrintSalesJournal"), Function() SpoolFiles().Length = count + 1, BackTo(menu)}
                        Assert.Empty(Drive(menu, {}, {}, steps.ToArray()))
                    End Using
                    Dim lines = SpoolFiles().Last().Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) System.Text.RegularExpressions.Regex.Replace(l.Trim(), "\s+", " ")).ToList()
                    Dim ending As String = (1680 - sold).ToString("#,##0.00", Globalization.CultureInfo.InvariantCulture)
                    For Each expected In {"Balance yesterday 1,000.00", "Amount loaded 800.00", "Total sales " & sold & ".00", "Total transfers 100.00",
                                          "Total accounted for " & (sold + 120) & ".00", "Balance end of day " & ending, "Actual inventory " & ending, "Over/Short 0.00"}
                        Assert.Contains(expected, lines)
                    Next
                Next
                ' Close Current Day's carry: the next day begins where this one ended.
                Assert.True(New RenroRia.clsEndOfDay().UpdateClosingInventory("Q01", ""))
                Assert.Equal(If(loadFirst, "1230.00", "1220.00") & " 300.00", CStr(StandIn.Scalar("SELECT GROUP_CONCAT(beg_inv ORDER BY item_no SEPARATOR ' ') FROM tblTankInventory WHERE chrDriverID = 'Q01'")))
            Finally
                Cleanup()
            End Try
        Next
    End Sub

    <Fact>
    Public Sub ABillOfLadingIsListedAndReprintedFromBOL()
        Prepare()
        Try
            Using menu As New Energy_Trac.MenuLoadFuel
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnLoadTankwagon"), AddItem(), LoadAndSave()}
                steps.Add(ClickMenu(menu, "btnReprintBillOfLading"))
                steps.Add(Closed("Bill of Lading reprint complete"))
                steps.Add(BackTo(menu))
                Dim texts = Drive(menu, {DialogResult.Yes}, {"Q02", "Q20B", "Q20L00011"}, steps.ToArray())
                Assert.Equal({"Is this information correct?"}, texts)
            End Using
            ' A PDF goes to the printer (as it was filed) only when it is one of the installed printers.
            Dim installed As Boolean = Drawing.Printing.PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(Printer)
            Assert.Equal(If(installed, 2, 1), SpoolFiles().Length)
            If installed Then
                Dim bol As String = Directory.GetFiles(DocumentFolder("BOL"), "Q20L00011_Q02 - Bill of Lading *.pdf").Single()
                Assert.Equal(File.ReadAllBytes(bol), File.ReadAllBytes(Directory.GetFiles(Path.Combine(Spool, Printer)).OrderBy(Function(f) f).Last()))
            End If
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub ATransfersListsPickedByPressingSelectLeaveTheTicketOpenWithTheItemAndNoQuestion()
        Prepare()
        Try
            Dim item As String = Nothing
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnWriteTransferTicket")}
                ' Once the lists are done and their releases landed: the ticket with its item, closed unsaved.
                steps.Add(Function()
                              Dim t = Shown(Of Energy_Trac.TransferTicketWrite)()
                              If t Is Nothing OrElse Application.OpenForms.Count > 2 Then Return False
                              item = CType(Member(t, "txtItem"), Control).Text
                              t.BeginInvoke(New MethodInvoker(Sub() Member(t, "btnClose").PerformClick()))
                              Return True
                          End Function)
                steps.Add(BackTo(menu))
                ' Source Q01, destination Q02 (the same list shown again), item Q20A (over the ticket's Save/Print);
                ' every box answered Yes.
                Dim texts = Drive(menu, Enumerable.Repeat(DialogResult.Yes, 5).ToArray(), {"Q01", "Q02", "Q20A"}, steps.ToArray(), press:=True)
                Assert.StartsWith("The transfer data has not been saved.", Assert.Single(texts))
            End Using
            Assert.Equal("Q20A", item)
        Finally
            Cleanup()
        End Try
    End Sub

    ''' <summary>The load screen's Add: item Q20B onto the truck.</summary>
    Private Shared Function AddItem() As Func(Of Boolean)
        Return Function()
                   Dim t = Shown(Of Energy_Trac.TankwagonLoadViaBulkPlant)()
                   If t Is Nothing OrElse Application.OpenForms.Count > 2 OrElse CType(Member(t, "grdInventory"), Object).DataSource Is Nothing Then Return False
                   t.BeginInvoke(New MethodInvoker(Sub() Member(t, "btnAdd").PerformClick()))
                   Return True
               End Function
    End Function

    ''' <summary>The loaded and returned amounts entered in the grid (Q20A 500 and 20, Q20B 300), then Save/Print.</summary>
    Private Shared Function LoadAndSave() As Func(Of Boolean)
        Return Function()
                   Dim t = Shown(Of Energy_Trac.TankwagonLoadViaBulkPlant)()
                   If t Is Nothing OrElse Application.OpenForms.Count > 2 Then Return False
                   Dim table As DataTable = CType(CType(Member(t, "grdInventory"), Object).DataSource, DataTable)
                   If table.Select("[Item No] = 'Q20B'").Length = 0 Then Return False
                   For Each row As DataRow In table.Rows
                       Select Case Trim(CStr(row("Item No")))
                           Case "Q20A"
                               row("Loaded") = 500D
                               row("Returned") = 20D
                           Case "Q20B"
                               row("Loaded") = 300D
                       End Select
                   Next
                   t.BeginInvoke(New MethodInvoker(Sub() Member(t, "btnSave").PerformClick()))
                   Return True
               End Function
    End Function

    ''' <summary>A step that closes the re-print/void screen once its message reads the text.</summary>
    Private Shared Function Closed(text As String) As Func(Of Boolean)
        Return Function()
                   Dim v = Shown(Of Energy_Trac.InvoiceVoid)()
                   If v Is Nothing OrElse Application.OpenForms.Count > 2 OrElse Not CType(Member(v, "lblVoidMessage"), Control).Text.Contains(text) Then Return False
                   v.BeginInvoke(New MethodInvoker(Sub() Member(v, "btnClose").PerformClick()))
                   Return True
               End Function
    End Function

    ''' <summary>The documents the printer got, oldest first.</summary>
    Private Shared Function SpoolFiles() As String()
        Dim folder As String = Path.Combine(Spool, Printer)
        If Not Directory.Exists(folder) Then Return {}
        Return Directory.GetFiles(folder).OrderBy(Function(f) f).Select(Function(f) File.ReadAllText(f)).ToArray()
    End Function

    ''' <summary>A job's document folder beside the start-up path.</summary>
    Private Shared Function DocumentFolder(name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function
End Class
