Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Invoice a Customer: the Invoice screen opened as the route's Create Invoice opens it, items
''' added and saved, then the rows, inventory, ticket number, filed PDF and spool read back.
''' </summary>
Public Class InvoiceTests
    Implements IClassFixture(Of StandIn)

    ''' <summary>A customer of state OH, two items (OI1 taxed with a discount of 0.10 a unit and an OH fuel tax of
    ''' 0.20 a gallon (tax OF), OI2 not taxed), a 6% OH sales tax (rate 0.06).</summary>
    Private Shared Sub MakeRows(customer As String, credit As Decimal)
        ' Cleanup runs first so rows left by an earlier run that stopped midway do not clash with
        ' these inserts.
        Cleanup(customer)
        ' The customer is taxable, at price level 2, with the credit limit passed in.
        StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, lname, fname, state, tax, prclvl, cr) VALUES (@p0, 'Oakes', 'Olga', 'OH', 'Y', '2', @p1)", customer, credit)
        ' The receivable balance of 100 is what the credit-limit tests add the invoice to.
        StandIn.Execute("INSERT INTO tblMstCustomerAR (cust_id, currentbal) VALUES (@p0, 100)", customer)
        ' OI1 has posted price 3 and level-2 price 2.5; OI2 has posted price 10 and no level
        ' price, so a level-2 customer pays 10 for it.
        StandIn.Execute("INSERT INTO tblMstItemMaster1 (initm, indesc, uom, tax, postprice, price2) VALUES ('OI1', 'O Fuel Oil', 'GAL', 'Y', 3, 2.5), ('OI2', 'O Filter', 'EA', 'N', 10, NULL)")
        ' The OI1 discount is 0.10 a unit with a dsqty of 50 and no location; in the tests below
        ' it applies at 100 units and not at 40.
        StandIn.Execute("INSERT INTO tblMstDiscounts (dsloc, dsitem, dsdesc, dsamt, dsqty) VALUES ('', 'OI1', 'O Volume discount', 0.10, 50)")
        StandIn.Execute("INSERT INTO tblMstSalesTax (chrSalesTaxID, chrDescription, chrState, chrStateName, decRate, chrAcct) VALUES ('OTX', 'O tax', 'OH', 'Ohio', 0.06, '4000')")
        StandIn.Execute("INSERT INTO tblMstFuelTax (chrFuelTaxID, chrDescription, state, tax_ledger, tax_amount) VALUES ('OF', 'O Fuel tax', 'OH', '4100', 0.20)")
        ' OI1 in OH carries fuel tax OF and is not exempt from it.
        StandIn.Execute("INSERT INTO tblMstFuelTaxItems (item_no, state, tax_no, exempt) VALUES ('OI1', 'OH', 'OF', 'N')")
        ' OI1 is drawn from the tank inventory and OI2 from the item inventory, starting at 1000
        ' and 50.
        StandIn.Execute("INSERT INTO tblTankInventory (chrDriverID, item_no, end_inv) VALUES ('O18', 'OI1', 1000)")
        StandIn.Execute("INSERT INTO tblItemInventory (chrDriverID, chrItemID, decQuantity) VALUES ('O18', 'OI2', 50)")
    End Sub

    Private Shared Sub Cleanup(customer As String)
        ' Every ticket table is cleared of tickets starting O18, which covers the invoices
        ' O18A..., the delivery documents O18D... and the O18T... rows of the terms test.
        For Each t In {"tblDrvBillingDetail", "tblDrvSalesTax", "tblDrvSalesDiscount", "tblDrvBillingHeader", "tblDrvDelDocHeader", "tblDrvDelDocDetail", "tblDrvDelDocTaxes", "tblDrvDelDocSplits", "tblDrvTicketComments"}
            StandIn.Execute("DELETE FROM " & t & " WHERE ticket_no LIKE 'O18%'")
        Next
        ' tblMeterRecord names its ticket column TicketNo, so it is cleared on its own.
        StandIn.Execute("DELETE FROM tblMeterRecord WHERE TicketNo LIKE 'O18%'")
        StandIn.Execute("DELETE FROM tblRecentCustomers WHERE cust_id = @p0", customer)
        StandIn.Execute("DELETE FROM tblMstFuelTax WHERE chrFuelTaxID = 'OF'")
        StandIn.Execute("DELETE FROM tblMstFuelTaxItems WHERE tax_no = 'OF'")
        StandIn.Execute("DELETE FROM tblMstFuelTaxExempt WHERE tax_no = 'OF'")
        ' last_used_sales_tax is cleared only when it holds OTX, so any other value is left as it
        ' is.
        StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = '' WHERE chrID = 'last_used_sales_tax' AND chrParamValue = 'OTX'")
        StandIn.Execute("DELETE FROM tblTicketNumbers WHERE chrTicketID LIKE 'O18%'")
        StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id = @p0", customer)
        StandIn.Execute("DELETE FROM tblMstCustomerAR WHERE cust_id = @p0", customer)
        StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm IN ('OI1', 'OI2')")
        StandIn.Execute("DELETE FROM tblMstDiscounts WHERE dsitem = 'OI1'")
        StandIn.Execute("DELETE FROM tblMstSalesTax WHERE chrSalesTaxID = 'OTX'")
        StandIn.Execute("DELETE FROM tblTankInventory WHERE chrDriverID = 'O18'")
        StandIn.Execute("DELETE FROM tblItemInventory WHERE chrDriverID = 'O18'")
    End Sub

    ''' <summary>
    ''' Returns the shared configuration object of the Startup type, read by reflection; changes to
    ''' it last for the rest of the process, so each test sets what it needs through SetUpTruck and
    ''' the lines after it.
    ''' </summary>
    Private Shared Function Cfg() As RenroRia.clsConfiguration
        Return DirectCast(GetType(Energy_Trac.Invoice).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing), RenroRia.clsConfiguration)
    End Function

    ''' <summary>The truck O18's settings for a test (in memory only).</summary>
    Private Shared Sub SetUpTruck()
        Dim c = Cfg()
        ' The printer name is also the folder under the spool root that Spooled reads.
        c.DriverID = "O18" : c.BillingDate = Date.Today : c.DevExpressReports = "Y" : c.PrinterName = "OInvoicePrinter"
        ' The tests expect the next invoice after InvoiceID O18A00041 to be O18A00042 and the next
        ' delivery document after O18D00000 to be O18D00001; two copies give the two spool files
        ' the tests count.
        c.NoOfCopyInvoice = "2" : c.InvoiceID = "O18A00041" : c.DeliveryDocID = "O18D00000" : c.LastUsedSalesTax = ""
        c.PrintTermsOnInvoice = "N" : c.FuelTaxIncluded = "N" : c.NumberOfMeters = 0 : c.PrintCreditMessage = "Y"
    End Sub

    ''' <summary>
    ''' A timer that answers each project MessageBox with the answers given in order (Yes once they
    ''' run out), noting its text, and hands each other form named in handlers to its handler once.
    ''' </summary>
    Private Shared Function Watch(texts As List(Of String), handlers As Dictionary(Of String, Action(Of Form)), answers() As DialogResult) As Timer
        ' done holds forms already handed to their handler; HashSet.Add returns False for a form
        ' already there, so a handler runs once per form even though the timer sees it on every
        ' tick.
        Dim done As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If TypeOf f Is Energy_Trac.MessageBox AndAlso f.Visible Then
                                       texts.Add(f.Controls.Find("lblMessage", True)(0).Text)
                                       ' The answer is picked by how many texts have been
                                       ' recorded: with answers {OK}, the first box gets OK and
                                       ' every later box Yes; with no answers every box gets Yes.
                                       f.DialogResult = If(texts.Count <= answers.Length, answers(texts.Count - 1), DialogResult.Yes)
                                       Exit For
                                   ElseIf f.Visible AndAlso handlers IsNot Nothing AndAlso handlers.ContainsKey(f.GetType().Name) AndAlso done.Add(f) Then
                                       handlers(f.GetType().Name)(f)
                                       ' Exit For ends the tick after one form, so a second
                                       ' waiting form is handled on the next tick.
                                       Exit For
                                   End If
                               Next
                           End Sub
        Return t
    End Function

    ''' <summary>Adds each (item, quantity) on the Invoice screen, writes the comment through the Comment button when one is given, then clicks the save button named.</summary>
    Private Shared Sub FillAndSave(frm As Form, lines As String(,), comment As String, saveButton As String)
        ' cboItem is a DevExpress ComboBoxEdit whose item texts begin with the item code.
        Dim item = DirectCast(frm.Controls.Find("cboItem", True)(0), DevExpress.XtraEditors.ComboBoxEdit)
        ' lines holds one row per item: column 0 the item code, column 1 the quantity text as it
        ' is typed.
        For k As Integer = 0 To lines.GetUpperBound(0)
            For i As Integer = 0 To item.Properties.Items.Count - 1
                ' The code is matched with a trailing space, so OI1 selects its own item but not
                ' one whose code only begins with OI1; with no match the previous selection stays.
                If CStr(item.Properties.Items(i)).StartsWith(lines(k, 0) & " ") Then item.SelectedIndex = i
            Next
            frm.Controls.Find("txtQuantity", True)(0).Text = lines(k, 1)
            ' Each add is a synchronous click; a message box it raises, such as the refusal of an
            ' empty quantity, is answered by the Watch timer before the next line goes in.
            Bar(frm, "btnAdd").PerformClick()
        Next
        ' The Comment dialog this opens is filled and saved by the handler from CommentHandler.
        If comment IsNot Nothing Then Bar(frm, "btnComment").PerformClick()
        ' The save runs inside this call, its confirmation and other boxes answered by the timer
        ' while their modal loops pump messages.
        Bar(frm, saveButton).PerformClick()
        ' The save may already have closed the form; if not, the close is queued so it happens
        ' after this Shown handler returns.
        If Not frm.IsDisposed Then frm.BeginInvoke(New MethodInvoker(AddressOf frm.Close))
    End Sub

    ''' <summary>The Comment dialog: types the comment and saves it.</summary>
    Private Shared Function CommentHandler(comment As String) As Dictionary(Of String, Action(Of Form))
        ' The handler fills txtComment and queues the save click, so the click runs after the
        ' Watch tick that found the dialog has returned.
        Return New Dictionary(Of String, Action(Of Form)) From {{"Comment", Sub(f)
                                                                                 f.Controls.Find("txtComment", True)(0).Text = comment
                                                                                 f.BeginInvoke(New MethodInvoker(Sub() Bar(f, "btnSave").PerformClick()))
                                                                             End Sub}}
    End Function

    ''' <summary>
    ''' Opens Invoice as CustomerRoute's Create Invoice does, adds each (item, quantity), writes the
    ''' comment if given, clicks the save button named (btnSave, btnDelDoc) and answers the message
    ''' boxes with the answers given in order (Yes once they run out); returns the texts of the boxes.
    ''' </summary>
    Private Shared Function RunInvoice(customer As String, lines As String(,), Optional saveButton As String = "btnSave", Optional comment As String = Nothing, Optional answers() As DialogResult = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim c = Cfg()
        ' These three settings make the Invoice start with the given customer; the test that opens
        ' the Invoice otherwise turns RouteDirect and EditFormName back off.
        c.RouteDirect = True : c.RouteDirectCustomer = customer : c.EditFormName = "Invoice"
        ' A Nothing answers array becomes empty, so every box gets Yes.
        Using frm As New Energy_Trac.Invoice, t = Watch(texts, CommentHandler(comment), If(answers, {}))
            ' FillAndSave runs from Shown so the item list and buttons are loaded before anything
            ' is typed.
            AddHandler frm.Shown, Sub() FillAndSave(frm, lines, comment, saveButton)
            t.Start()
            frm.ShowInTaskbar = False
            ' ShowDialog returns once FillAndSave's save or queued close has closed the form.
            frm.ShowDialog()
        End Using
        Return texts
    End Function

    ''' <summary>
    ''' The WithEvents bar items are properties, found public or not by name and cast to a
    ''' DevExpress BarItem.
    ''' </summary>
    Private Shared Function Bar(frm As Form, name As String) As DevExpress.XtraBars.BarItem
        Return DirectCast(frm.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm), DevExpress.XtraBars.BarItem)
    End Function

    ''' <summary>A button's click, as a mouse click raises it.</summary>
    Private Shared Sub Click(button As Control)
        ' The method is taken from Control, where OnClick is declared, so any control can be
        ' passed; reflection's Invoke still calls an override if the control's class has one.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(button, {EventArgs.Empty})
    End Sub

    Private Shared Function Spooled(spool As String) As String
        ' Every file under the printer's spool folder is read and joined with line feeds; GetFiles
        ' gives no set order, so tests only look for text inside the result.
        Return String.Join(vbLf, Directory.GetFiles(Path.Combine(spool, "OInvoicePrinter")).Select(Function(f) File.ReadAllText(f)))
    End Function

    Private Shared Function NewSpool() As String
        ' Each test gets a new spool folder named by a full GUID and points SPOOL_ROOT at it, so
        ' copies from earlier tests are not counted.
        Dim spool As String = Path.Combine(Path.GetTempPath(), "o-spool-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
        Return spool
    End Function

    Private Shared Sub DeleteFiles(folder As String, pattern As String)
        ' Paths are taken under Application.StartupPath, where the Invoice and DelDoc folders are
        ' read; a missing folder is skipped.
        If Directory.Exists(Path.Combine(Application.StartupPath, folder)) Then
            For Each f In Directory.GetFiles(Path.Combine(Application.StartupPath, folder), pattern)
                File.Delete(f)
            Next
        End If
    End Sub

    <Fact>
    Public Sub RouteCustomerInvoicedWithTwoItemsWritesLinesTaxesDiscountInventoryTicketAndFilesAndPrintsTheInvoice()
        Dim spool = NewSpool()
        ' last_tick is saved so Finally can put it back; a Nothing read goes back as DBNull.
        Dim lastTick As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")
        MakeRows("OCUST1", 1000)
        ' Terms O1 are a 2 percent discount (trtype D) for payment within 10 days.
        StandIn.Execute("INSERT INTO tblMstTerms (chrTermsCode, chrDescription, trpct, trtype, trdays) VALUES ('O1', 'O 2% 10 days', 2, 'D', 10)")
        StandIn.Execute("UPDATE tblMstCustomer SET terms = 'O1' WHERE cust_id = 'OCUST1'")
        SetUpTruck()
        ' Set after SetUpTruck, which turns it off, so the terms line is printed.
        Cfg().PrintTermsOnInvoice = "Y"
        Try
            ' 100 gallons of OI1 and 2 of OI2, saved with btnSave and every box answered Yes.
            Dim texts = RunInvoice("OCUST1", {{"OI1", "100"}, {"OI2", "2"}})
            Assert.Contains("Is this information correct?", texts)
            ' Price level 2 gives OI1 2.50 (100 gal = 250.00), OI2 has no level price and takes its posted 10.00.
            Assert.Equal(2, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND patr_no = 'OCUST1'")))
            ' 100 gallons at the level-2 price of 2.50 give 250.
            Assert.Equal(250D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND item_no = 'OI1'")))
            ' 2 at the posted 10 give 20.
            Assert.Equal(20D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND item_no = 'OI2'")))
            ' The discount: 0.10 a gallon over 50 gallons; the fuel tax 0.20 a gallon; the sales tax: 0.06 of OI1's amount.
            Assert.Equal(-10D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvSalesDiscount WHERE ticket_no = 'O18A00042'")))
            ' The fuel tax line is 100 gallons at 0.20, so 20.
            Assert.Equal(20D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvSalesTax WHERE ticket_no = 'O18A00042' AND fuel_tax_id = 'OF'")))
            ' 0.06 of OI1's 250 gives 15; OI2 is not taxed, so its 20 adds nothing.
            Assert.Equal(15D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvSalesTax WHERE ticket_no = 'O18A00042' AND sales_tax_id = 'OTX'")))
            ' The tank drops by the 100 gallons, 1000 to 900, and OI2's item inventory by 2, 50 to
            ' 48.
            Assert.Equal(900D, CDec(StandIn.Scalar("SELECT end_inv FROM tblTankInventory WHERE chrDriverID = 'O18' AND item_no = 'OI1'")))
            Assert.Equal(48D, CDec(StandIn.Scalar("SELECT decQuantity FROM tblItemInventory WHERE chrDriverID = 'O18' AND chrItemID = 'OI2'")))
            Assert.Equal("O18A00042", CStr(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")).Trim())
            Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblRecentCustomers WHERE cust_id = 'OCUST1'")))
            ' The filed PDF's name is the ticket, an underscore, the customer's first and last
            ' name and a space, then whatever follows.
            Dim filed = Directory.GetFiles(Path.Combine(Application.StartupPath, "Invoice"), "O18A00042_Olga Oakes *.pdf")
            Assert.Single(filed)
            ' NoOfCopyInvoice 2 gives two spool files.
            Assert.Equal(2, Directory.GetFiles(Path.Combine(spool, "OInvoicePrinter")).Length)
            ' 250 + 20 - 10 + 20 fuel tax + 15 sales tax; the terms line: 2% of the lines' 270.00, which the total less.
            Assert.Contains("Invoice #: O18A00042", Spooled(spool))
            Assert.Contains("295.00", Spooled(spool))
            ' 2 percent of 270 is 5.40, and 295.00 less 5.40 is 289.60.
            Assert.Contains("deduct 5.40 if paid within 10 days", Spooled(spool))
            Assert.Contains("Total less terms discount: 289.60", Spooled(spool))
            ' Under the credit limit the invoice carries no credit message.
            Assert.DoesNotContain("OVER CREDIT LIMIT", Spooled(spool))
        Finally
            DeleteFiles("Invoice", "O18A00042_*")
            StandIn.Execute("DELETE FROM tblMstTerms WHERE chrTermsCode = 'O1'")
            Cleanup("OCUST1")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_tick'", If(lastTick, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub F7InvoicesTheCustomerChosenInTheSearchWithTheCommentWrittenInTheCommentDialog()
        Dim spool = NewSpool()
        Dim lastTick As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")
        MakeRows("OCUST5", 1000)
        StandIn.Execute("DELETE FROM tblVehicleInspection WHERE chrLocNo = 'O18'")
        StandIn.Execute("INSERT INTO tblVehicleInspection (dtBillingDate, chrLocNo) VALUES (CURDATE(), 'O18')")
        Dim texts As New List(Of String)
        Try
            Using menu As New Energy_Trac.Menu
                ' The F7 path needs three handlers: the Comment dialog, the customer search, and
                ' the Invoice itself.
                Dim handlers = CommentHandler("O back door")
                handlers.Add("CustomerSearch", Sub(f)
                                                   f.Controls.Find("txtFindCustomer", True)(0).Text = "OCUST5"
                                                   Click(f.Controls.Find("btnSearch", True)(0))
                                                   ' The search is run for OCUST5 and the found
                                                   ' customer selected through the two buttons' clicks.
                                                   Click(f.Controls.Find("btnSelectCustomer", True)(0))
                                               End Sub)
                ' Invoice asks for its customer while it loads; its lines go in once it is shown.
                handlers.Add("Invoice", Sub(f) AddHandler f.Shown, Sub() FillAndSave(f, {{"OI2", "3"}}, "O back door", "btnSave"))
                ' No answers are given, so every box is answered Yes.
                Using t = Watch(texts, handlers, {})
                    AddHandler menu.Shown, Sub()
                                               ' The day begun and the truck's settings; the inspection row lets F7 through.
                                               SetUpTruck()
                                               ' These settings are made after the menu's loading,
                                               ' so they are what the key handler reads.
                                               Cfg().BeginDay = "T" : Cfg().EndDay = "F" : Cfg().ShowShortCutKey = True
                                               ' OnKeyDown is protected, so it is invoked by
                                               ' reflection with F7 to raise KeyDown as a key press
                                               ' would; the menu's close is queued only once that
                                               ' handler returns.
                                               GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, {New KeyEventArgs(Keys.F7)})
                                               menu.BeginInvoke(New MethodInvoker(AddressOf menu.Close))
                                           End Sub
                    t.Start()
                    Application.Run(menu)
                End Using
            End Using
            Assert.Contains("Is this information correct?", texts)
            ' 3 of OI2 at the posted 10 give 30.
            Assert.Equal(30D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND patr_no = 'OCUST5' AND item_no = 'OI2'")))
            ' The comment from the dialog is stored against the ticket with type INV, and the
            ' header carries the same type.
            Assert.Equal("O back door", CStr(StandIn.Scalar("SELECT chrComment FROM tblDrvTicketComments WHERE ticket_no = 'O18A00042' AND chrCommentType = 'INV'")))
            Assert.Equal("INV", CStr(StandIn.Scalar("SELECT chrCommentType FROM tblDrvBillingHeader WHERE ticket_no = 'O18A00042'")))
            Assert.Single(Directory.GetFiles(Path.Combine(Application.StartupPath, "Invoice"), "O18A00042_Olga Oakes *.pdf"))
            ' The comment also reaches the printed copy.
            Assert.Contains("O back door", Spooled(spool))
        Finally
            DeleteFiles("Invoice", "O18A00042_*")
            StandIn.Execute("DELETE FROM tblVehicleInspection WHERE chrLocNo = 'O18'")
            Cleanup("OCUST5")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_tick'", If(lastTick, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub TickingTheCustomerInTheSearchsSelectCellInvoicesThatCustomer()
        NewSpool()
        Dim lastTick As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")
        MakeRows("OCUST12", 1000)
        SetUpTruck()
        ' With RouteDirect off and no EditFormName the Invoice opens the CustomerSearch handled
        ' below.
        Cfg().RouteDirect = False : Cfg().EditFormName = ""
        Dim thrown As Exception = Nothing
        Dim handlers As New Dictionary(Of String, Action(Of Form)) From {
            {"CustomerSearch", Sub(f)
                                   ' The search is filled and run before the grid is read, so row
                                   ' 0 is the customer OCUST12.
                                   f.Controls.Find("txtFindCustomer", True)(0).Text = "OCUST12"
                                   Click(f.Controls.Find("btnSearch", True)(0))
                                   ' The row's Select check box clicked: the grid's content click, as the mouse's release raises it.
                                   Dim grid = f.Controls.Find("grdFindCustomer", True)(0).Controls.OfType(Of DataGridView)().First()
                                   ' The first check box column of the DataGridView inside
                                   ' grdFindCustomer is the Select column.
                                   Dim check = grid.Columns.OfType(Of DataGridViewCheckBoxColumn)().First().Index
                                   Try
                                       ' OnCellContentClick is protected and raises
                                       ' CellContentClick for row 0 of that column; Invoke wraps
                                       ' any exception in a TargetInvocationException, whose inner
                                       ' exception is kept so the test can assert on it after the
                                       ' dialog closes instead of losing it inside a timer tick.
                                       GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellEventArgs(check, 0)})
                                   Catch ex As TargetInvocationException
                                       thrown = ex.InnerException
                                   End Try
                               End Sub}}
        Try
            ' Invoicing › Customer Invoicing & Receipts › 1 Invoice a Customer: the Invoice asks for its customer as it loads.
            Using frm As New Energy_Trac.Invoice, t = Watch(New List(Of String), handlers, {})
                AddHandler frm.Shown, Sub() FillAndSave(frm, {{"OI2", "3"}}, Nothing, "btnSave")
                t.Start()
                frm.ShowInTaskbar = False
                frm.ShowDialog()
            End Using
            ' The click selected the customer and closed its search; nothing in it failed after that.
            Assert.Null(thrown)
            ' The Invoice went on with the chosen customer: 3 of OI2 at 10 give 30.
            Assert.Equal(30D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND patr_no = 'OCUST12' AND item_no = 'OI2'")))
        Finally
            DeleteFiles("Invoice", "O18A00042_*")
            Cleanup("OCUST12")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_tick'", If(lastTick, DBNull.Value))
        End Try
    End Sub

    ''' <summary>Clicks the customer invoicing menu's button named and ticks the ticket in the list the InvoiceVoid screen offers.</summary>
    Private Shared Function RunMenuButton(button As String, ticket As String) As String
        ' texts only serves the Watch timer; the function returns the picked row's description
        ' instead.
        Dim texts As New List(Of String)
        Dim shown As String = ""
        Dim handlers As New Dictionary(Of String, Action(Of Form)) From {
            {"Lookup", Sub(f)
                           ' grvLookup is the lookup's DevExpress GridView, a WithEvents property
                           ' found by name.
                           Dim view = DirectCast(f.GetType().GetProperty("grvLookup", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f), DevExpress.XtraGrid.Views.Grid.GridView)
                           For i As Integer = 0 To view.RowCount - 1
                               ' Ticket numbers are compared trimmed; the matching row is ticked,
                               ' focused and its TicketDesc kept, and with no match shown stays
                               ' empty.
                               If CStr(view.GetDataRow(i)("ticket_no")).Trim() = ticket Then
                                   view.GetDataRow(i)("Select") = True
                                   view.FocusedRowHandle = i
                                   shown = CStr(view.GetDataRow(i)("TicketDesc"))
                               End If
                           Next
                           ' btnSelect is clicked whether or not a row matched.
                           Bar(f, "btnSelect").PerformClick()
                           ' The screen closes once its job is done with the pick.
                           For Each o As Form In Application.OpenForms
                               If TypeOf o Is Energy_Trac.InvoiceVoid Then o.BeginInvoke(New MethodInvoker(AddressOf o.Close))
                           Next
                       End Sub}}
        ' The customer invoicing menu runs its own message loop, the timer answering boxes Yes and
        ' passing the Lookup to its handler.
        Using menu As New Energy_Trac.MenuCustomerInvoice, t = Watch(texts, handlers, {})
            AddHandler menu.Shown, Sub()
                                       ' The named button is clicked by raising its Click, and the
                                       ' menu's close is queued for when that click handler
                                       ' returns.
                                       Click(menu.Controls.Find(button, True)(0))
                                       menu.BeginInvoke(New MethodInvoker(AddressOf menu.Close))
                                   End Sub
            t.Start()
            Application.Run(menu)
        End Using
        ' shown holds the TicketDesc of the row picked, or an empty string when no row had the
        ' ticket.
        Return shown
    End Function

    <Fact>
    Public Sub TheInvoiceIsFoundToReprintAndToVoidAndTheVoidMovesItsDocumentToVoid()
        Dim lastTick As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")
        NewSpool()
        MakeRows("OCUST8", 1000)
        SetUpTruck()
        ' The VOID mark lies beside EnergyTrac.exe; the void reads it from the host program's folder.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Void.JPG"), Path.Combine(Application.StartupPath, "Void.JPG"), True)
        Try
            ' One OI2 invoice is saved first as O18A00042.
            RunInvoice("OCUST8", {{"OI2", "1"}})
            ' The reprint list's description of the ticket begins with its number.
            Assert.StartsWith("O18A00042", RunMenuButton("btnReprintInvoice", "O18A00042"))
            ' The void list's description carries the customer's name.
            Assert.Contains("Olga Oakes", RunMenuButton("btnVoidInvoice", "O18A00042"))
            ' The void marks the detail row.
            Assert.True(CBool(StandIn.Scalar("SELECT void FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042'")))
            ' No file of the ticket is left in the Invoice folder; its one PDF is in Invoice\Void.
            Assert.Empty(Directory.GetFiles(Path.Combine(Application.StartupPath, "Invoice"), "O18A00042_*"))
            Assert.Single(Directory.GetFiles(Path.Combine(Application.StartupPath, "Invoice", "Void"), "O18A00042_Olga Oakes *.pdf"))
        Finally
            DeleteFiles("Invoice", "O18A00042_*")
            DeleteFiles(Path.Combine("Invoice", "Void"), "O18A00042_*")
            Cleanup("OCUST8")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_tick'", If(lastTick, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub ADeliveryDocumentWritesItsHeaderLinesTaxesAndSplitAndIsFiledAndPrintedWithItsMeterStamp()
        Dim spool = NewSpool()
        ' last_deld is saved and restored in Finally, as last_tick is in the invoice tests.
        Dim lastDelDoc As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_deld'")
        MakeRows("OCUST6", 1000)
        StandIn.Execute("DELETE FROM tblMstSplits WHERE splot = 'OLOT'")
        ' The OLOT splits give OCUST6 60 percent and OCUST7 40 percent.
        StandIn.Execute("INSERT INTO tblMstSplits (splot, spcust, sploc, spprct, spbook) VALUES ('OLOT', 'OCUST6', '', 60, 'N'), ('OLOT', 'OCUST7', '', 40, 'Y')")
        ' The reading the meter dialog records for the delivery document it will be.
        StandIn.Execute("INSERT INTO tblMeterRecord (MeterRecordDate, meterRecordTime, StartGallons, EndGallons, TotalizerRegister, MeterDriverNumber, MeterNumber, ItemID, Type, TicketNo) VALUES (CURDATE(), '08:15', 0, 100, 12345.6, 'O18', 1, 'OI1', 'DEL', 'O18D00001')")
        SetUpTruck()
        ' Delivery documents are priced and print their totals here.
        Cfg().PriceDeliveryDocument = "Y" : Cfg().PrintDelDocTotals = "Y"
        Try
            ' btnDelDoc saves a delivery document instead of an invoice, numbered O18D00001 after
            ' the configured O18D00000.
            RunInvoice("OCUST6", {{"OI1", "100"}, {"OI2", "2"}}, "btnDelDoc")
            Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvDelDocHeader WHERE ticket_no = 'O18D00001' AND patr_no = 'OCUST6' AND item_no = 'OI1'")))
            Assert.Equal(2, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvDelDocDetail WHERE ticket_no = 'O18D00001'")))
            Assert.Equal(25D, CDec(StandIn.Scalar("SELECT SUM(amount) FROM tblDrvDelDocTaxes WHERE ticket_no = 'O18D00001'")))
            ' The split row names the other customer of the lot and its 40 percent share.
            Assert.Equal("OCUST7", CStr(StandIn.Scalar("SELECT patr2 FROM tblDrvDelDocSplits WHERE ticket_no = 'O18D00001'")))
            Assert.Equal(40D, CDec(StandIn.Scalar("SELECT patr2share FROM tblDrvDelDocSplits WHERE ticket_no = 'O18D00001'")))
            ' No invoice lines are written for the customer.
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvBillingDetail WHERE patr_no = 'OCUST6'")))
            Assert.Equal("O18D00001", CStr(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_deld'")).Trim())
            ' The delivery still draws 100 gallons from the tank, 1000 to 900.
            Assert.Equal(900D, CDec(StandIn.Scalar("SELECT end_inv FROM tblTankInventory WHERE chrDriverID = 'O18' AND item_no = 'OI1'")))
            Assert.Single(Directory.GetFiles(Path.Combine(Application.StartupPath, "DelDoc"), "O18D00001_Olga Oakes *.pdf"))
            Assert.Contains("Del Doc #: O18D00001", Spooled(spool))
            ' The meter record's totalizer 12345.6 prints with a thousands separator.
            Assert.Contains("Totalizer 12,345.6", Spooled(spool))
            Assert.Contains("295.00", Spooled(spool))
        Finally
            DeleteFiles("DelDoc", "O18D00001_*")
            StandIn.Execute("DELETE FROM tblMstSplits WHERE splot = 'OLOT'")
            Cleanup("OCUST6")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_deld'", If(lastDelDoc, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub WithDevXpressReportsOffTheInvoiceIsATextTicketPrintedAndKept()
        Dim spool = NewSpool()
        Dim lastTick As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")
        MakeRows("OCUST9", 1000)
        SetUpTruck()
        ' With DevExpress reports off the invoice is a text ticket kept as a .prn file.
        Cfg().DevExpressReports = "N"
        Try
            ' 10 gallons of OI1, a fuel-taxed item, so the fuel tax's name appears on the ticket.
            RunInvoice("OCUST9", {{"OI1", "10"}})
            Assert.Contains("Invoice #: O18A00042", Spooled(spool))
            Assert.Contains("O Fuel tax", Spooled(spool))
            ' Two copies again give two spool files.
            Assert.Equal(2, Directory.GetFiles(Path.Combine(spool, "OInvoicePrinter")).Length)
            ' Kept where PrintArchive keeps it: the program's base directory & "Invoice\".
            Dim kept = Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory & "Invoice\", "O18A00042_Olga Oakes *.prn")
            Assert.Single(kept)
            ' The kept file is removed here; Finally removes only rows.
            File.Delete(kept(0))
        Finally
            Cleanup("OCUST9")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_tick'", If(lastTick, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub AnEmptyQuantityIsRefusedAndACustomerOverTheCreditLimitIsInvoicedWithTheCreditMessagePrinted()
        Dim spool = NewSpool()
        Dim lastTick As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")
        ' The credit limit is 150 against the balance of 100 set in MakeRows.
        MakeRows("OCUST2", 150)
        SetUpTruck()
        Try
            ' The first line's empty quantity is refused and that box answered OK; the second line
            ' adds 100 gallons, and later boxes are answered Yes.
            Dim texts = RunInvoice("OCUST2", {{"OI1", ""}, {"OI1", "100"}}, answers:={DialogResult.OK})
            Assert.Equal("The quantity is not a number. If there is no amount required, enter a zero. Please try again.", texts(0))
            Assert.Equal("Is this information correct?", texts(1))
            ' Only the second line is saved; its 250 alone takes the balance of 100 past the limit
            ' of 150.
            Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvBillingDetail WHERE patr_no = 'OCUST2'")))
            ' Balance 100 and this invoice pass the limit of 150: print_credit_message Y prints the over credit message.
            Assert.Contains("*** OVER CREDIT LIMIT ***", Spooled(spool))
        Finally
            DeleteFiles("Invoice", "O18A00042_*")
            Cleanup("OCUST2")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_tick'", If(lastTick, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub TheTermsDeductionIsTheDiscountTermsPercentOfTheirLinesOnly()
        ' Rows of O3 and O4 left by an earlier run are removed before the insert.
        StandIn.Execute("DELETE FROM tblMstTerms WHERE chrTermsCode IN ('O3', 'O4')")
        ' O3 is a discount term of 2 percent (type D); O4 is a charge term of 1 percent (type C).
        StandIn.Execute("INSERT INTO tblMstTerms (chrTermsCode, chrDescription, trpct, trtype, trdays) VALUES ('O3', 'O 2% 10 days', 2, 'D', 10), ('O4', 'O 1% charge', 1, 'C', 30)")
        ' The ticket holds an invoice line of 150 on O3, one of 100 on O4, and a D line of -10 on
        ' O3.
        StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, patr_no, amount, rec_type, term_code) VALUES ('O18T00001', 'OCUST11', 150, 'I', 'O3'), ('O18T00001', 'OCUST11', 100, 'I', 'O4'), ('O18T00001', 'OCUST11', -10, 'D', 'O3')")
        Try
            Dim inv As New RenroRia.clsInvoice, deduction As Double, msg As String = ""
            Assert.True(inv.GetTermsDeduction("O18", "O18T00001", deduction, msg))
            ' 2 percent of the O3 invoice line's 150 is 3.0; counting the -10 D line would give
            ' 2.8, and the O4 charge-term line is not counted either.
            Assert.Equal(3.0, deduction)
        Finally
            StandIn.Execute("DELETE FROM tblDrvBillingDetail WHERE ticket_no = 'O18T00001'")
            StandIn.Execute("DELETE FROM tblMstTerms WHERE chrTermsCode IN ('O3', 'O4')")
        End Try
    End Sub
    <Fact>
    Public Sub PricesComeFromSpecialPriceThenLevelThenPostedAndCreditIsOverPastTheLimit()
        ' Credit limit 400 against the balance of 100.
        MakeRows("OCUST3", 400)
        ' A special price of 8.75 for OCUST3 on OI2 with no location comes before the level and
        ' posted prices.
        StandIn.Execute("INSERT INTO tblMstSpecialPricing (cust_id, initm, bp_no, custprice) VALUES ('OCUST3', 'OI2', '', 8.75)")
        StandIn.Execute("UPDATE tblMstCustomer SET terms = 'O1' WHERE cust_id = 'OCUST3'")
        Try
            Dim inv As New RenroRia.clsInvoice, price As String = "", lien As String = "", terms As String = "", taxable As String = "", msg As String = "", over As Boolean
            ' price, lien, terms and taxable are filled through the string arguments; price is
            ' read with Val.
            Assert.True(inv.GetItemPrice("O18", "OCUST3", "OI2", False, price, lien, terms, False, taxable, msg))
            Assert.Equal(8.75, Val(price))
            ' terms is the customer's terms, set to O1 above.
            Assert.Equal("O1", terms.Trim())
            ' taxable is the item's tax flag, N for OI2.
            Assert.Equal("N", taxable.Trim())
            Assert.True(inv.GetItemPrice("O18", "OCUST3", "OI1", False, price, lien, terms, False, taxable, msg))
            ' OI1 has no special price, so level 2 gives 2.50.
            Assert.Equal(2.5, Val(price))
            Assert.Equal("Y", taxable.Trim())
            StandIn.Execute("UPDATE tblMstCustomer SET prclvl = '5' WHERE cust_id = 'OCUST3'")
            Assert.True(inv.GetItemPrice("O18", "OCUST3", "OI1", False, price, lien, terms, False, taxable, msg))
            ' At level 5 OI1 has no level price set, so the posted 3.00 is used.
            Assert.Equal(3.0, Val(price))
            ' Balance 100: a 300.00 invoice reaches the 400 limit, 300.01 passes it; a limit of 0 is passed by
            ' any invoice, and a customer with no limit recorded is never over.
            Assert.True(inv.CheckCreditLimit("OCUST3", 300, over, msg))
            Assert.False(over)
            ' 100 plus 300.01 is 400.01, past the 400 limit; 100 plus 300 is exactly 400 and was
            ' not over.
            Assert.True(inv.CheckCreditLimit("OCUST3", 300.01, over, msg))
            Assert.True(over)
            StandIn.Execute("UPDATE tblMstCustomer SET cr = 0 WHERE cust_id = 'OCUST3'")
            Assert.True(inv.CheckCreditLimit("OCUST3", 0.01, over, msg))
            Assert.True(over)
            StandIn.Execute("UPDATE tblMstCustomer SET cr = NULL WHERE cust_id = 'OCUST3'")
            Assert.True(inv.CheckCreditLimit("OCUST3", 100000, over, msg))
            Assert.False(over)
        Finally
            StandIn.Execute("DELETE FROM tblMstSpecialPricing WHERE cust_id = 'OCUST3'")
            Cleanup("OCUST3")
        End Try
    End Sub

    <Fact>
    Public Sub AnExemptCustomerGetsNoSalesOrFuelTaxLineAndADiscountNeedsItsMinimumQuantity()
        NewSpool()
        Dim lastTick As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")
        MakeRows("OCUST4", 0)
        ' The customer is not taxable, and tblMstFuelTaxExempt exempts it from fuel tax OF on OI1
        ' in OH.
        StandIn.Execute("UPDATE tblMstCustomer SET tax = 'N' WHERE cust_id = 'OCUST4'")
        StandIn.Execute("INSERT INTO tblMstFuelTaxExempt (patr_no, item_no, state, tax_no) VALUES ('OCUST4', 'OI1', 'OH', 'OF')")
        SetUpTruck()
        Try
            ' 40 gallons is under the discount's 50.
            RunInvoice("OCUST4", {{"OI1", "40"}})
            ' 40 gallons at the level-2 price 2.50 give 100.
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND patr_no = 'OCUST4'")))
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvSalesTax WHERE ticket_no = 'O18A00042'")))
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvSalesDiscount WHERE ticket_no = 'O18A00042'")))
            ' With no tax or discount lines, the header's amount is the line's 100.
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvBillingHeader WHERE ticket_no = 'O18A00042'")))
            For Each f In Directory.GetFiles(Path.Combine(Application.StartupPath, "Invoice"), "O18A00042_*.pdf")
                File.Delete(f)
            Next
        Finally
            Cleanup("OCUST4")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_tick'", If(lastTick, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub ASubstituteIsBilledAsItsSaleItemAtTheBookingsPriceTermsAndLocationAndAFuelTaxInThePriceAddsNoLine()
        Dim lastTick As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")
        NewSpool()
        MakeRows("OCUST10", 1000)
        ' OI3 is a taxed gallon item posted at 4.
        StandIn.Execute("INSERT INTO tblMstItemMaster1 (initm, indesc, uom, tax, postprice) VALUES ('OI3', 'O Dyed fuel', 'GAL', 'Y', 4)")
        ' OI3 is recorded as a substitute for the sale item OI1.
        StandIn.Execute("INSERT INTO tblSubstituteItems (chrSubstituteItem, chrSaleItem) VALUES ('OI3', 'OI1')")
        ' The truck carries 500 of OI3 in item inventory.
        StandIn.Execute("INSERT INTO tblItemInventory (chrDriverID, chrItemID, decQuantity) VALUES ('O18', 'OI3', 500)")
        ' The booking for OCUST10 on OI1 at OBP has price 2, terms O2, 500 booked and 100
        ' delivered.
        StandIn.Execute("INSERT INTO tblMstBookings (cust_id, initm, bp_no, term, bkprice, BkdAmt, AmtDel) VALUES ('OCUST10', 'OI1', 'OBP', 'O2', 2, 500, 100)")
        SetUpTruck()
        ' With the fuel tax counted in the price, no OF line is expected.
        Cfg().FuelTaxIncluded = "Y"
        Try
            RunInvoice("OCUST10", {{"OI3", "10"}})
            ' The line is billed as OI1 at the booking's 2, 10 × 2 = 20, not at OI1's level price
            ' 2.50 or OI3's 4.
            Assert.Equal(20D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND item_no = 'OI1'")))
            Assert.Equal("O2", CStr(StandIn.Scalar("SELECT term_code FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042'")).Trim())
            Assert.Equal("OBP", CStr(StandIn.Scalar("SELECT s_loc FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042'")).Trim())
            ' pb_key ties the line to the booking row's intKey.
            Assert.Equal(CDec(StandIn.Scalar("SELECT intKey FROM tblMstBookings WHERE cust_id = 'OCUST10'")), CDec(StandIn.Scalar("SELECT pb_key FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042'")))
            Assert.Equal(0, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDrvSalesTax WHERE ticket_no = 'O18A00042' AND fuel_tax_id = 'OF'")))
            ' The truck gave the item delivered.
            Assert.Equal(490D, CDec(StandIn.Scalar("SELECT decQuantity FROM tblItemInventory WHERE chrDriverID = 'O18' AND chrItemID = 'OI3'")))
            ' The OI1 tank is not drawn; only OI3's item inventory drops, 500 to 490.
            Assert.Equal(1000D, CDec(StandIn.Scalar("SELECT end_inv FROM tblTankInventory WHERE chrDriverID = 'O18' AND item_no = 'OI1'")))
        Finally
            DeleteFiles("Invoice", "O18A00042_*")
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm = 'OI3'")
            StandIn.Execute("DELETE FROM tblSubstituteItems WHERE chrSubstituteItem = 'OI3'")
            StandIn.Execute("DELETE FROM tblMstBookings WHERE cust_id = 'OCUST10'")
            Cleanup("OCUST10")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_tick'", If(lastTick, DBNull.Value))
        End Try
    End Sub
    <Fact>
    Public Sub TheCustomersReceivableBalanceAndOver90AmountKeepTheirCents()
        ' REPLACE INTO writes the row, replacing any row with the same key left by an earlier run.
        StandIn.Execute("REPLACE INTO tblMstCustomerAR (cust_id, currentbal, d91) VALUES ('O18C9', 812.55, 20.25)")
        Try
            Dim balance, over90 As Decimal, msg As String = ""
            ' The balance and over-90 amount come back through the two Decimal arguments.
            Assert.True(New RenroRia.clsInvoice().GetCustomerARBalance("O18C9", balance, over90, New DataSet, msg), msg)
            ' The tuple comparison checks both values exactly, cents included.
            Assert.Equal((812.55D, 20.25D), (balance, over90))
        Finally
            StandIn.Execute("DELETE FROM tblMstCustomerAR WHERE cust_id = 'O18C9'")
        End Try
    End Sub

End Class
