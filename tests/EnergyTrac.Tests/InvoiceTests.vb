Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Invoice a Customer: the Invoice screen opened as the route's Create Invoice opens it, items
''' added and saved, then the rows, inventory, ticket number, filed PDF and spool read back.
''' </summary>
Public Class InvoiceTests
    Implements IClassFixture(Of StandIn)

    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using conn As New SqlConnection(File.ReadAllText("/EnergyTrac/ETConnectionString.txt")), cmd As New SqlCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A customer of state OH, two items (OI1 taxed with a discount of 0.10 a unit, OI2 not taxed), a 6% OH sales tax.</summary>
    Private Shared Sub MakeRows(customer As String, credit As Decimal)
        Cleanup(customer)
        StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, lname, fname, state, tax, prclvl, cr) VALUES (@p0, 'Oakes', 'Olga', 'OH', 'Y', '2', @p1)", customer, credit)
        StandIn.Execute("INSERT INTO tblMstCustomerAR (cust_id, currentbal) VALUES (@p0, 100)", customer)
        StandIn.Execute("INSERT INTO tblMstItemMaster1 (initm, indesc, uom, tax, postprice, price2) VALUES ('OI1', 'O Fuel Oil', 'GAL', 'Y', 3, 2.5), ('OI2', 'O Filter', 'EA', 'N', 10, NULL)")
        StandIn.Execute("INSERT INTO tblMstDiscounts (dsloc, dsitem, dsdesc, dsamt, dsqty) VALUES ('', 'OI1', 'O Volume discount', 0.10, 50)")
        StandIn.Execute("INSERT INTO tblMstSalesTax (chrSalesTaxID, chrDescription, chrState, chrStateName, decRate, chrAcct) VALUES ('OTX', 'O tax', 'OH', 'Ohio', 6, '4000')")
        StandIn.Execute("INSERT INTO tblTankInventory (chrDriverID, item_no, end_inv) VALUES ('O18', 'OI1', 1000)")
        StandIn.Execute("INSERT INTO tblItemInventory (chrDriverID, chrItemID, decQuantity) VALUES ('O18', 'OI2', 50)")
    End Sub

    Private Shared Sub Cleanup(customer As String)
        For Each t In {"tblDrvBillingDetail", "tblDrvSalesTax", "tblDrvSalesDiscount", "tblDrvBillingHeader"}
            StandIn.Execute("DELETE FROM " & t & " WHERE ticket_no LIKE 'O18A%'")
        Next
        StandIn.Execute("DELETE FROM tblTicketNumbers WHERE chrTicketID LIKE 'O18A%'")
        StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id = @p0", customer)
        StandIn.Execute("DELETE FROM tblMstCustomerAR WHERE cust_id = @p0", customer)
        StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm IN ('OI1', 'OI2')")
        StandIn.Execute("DELETE FROM tblMstDiscounts WHERE dsitem = 'OI1'")
        StandIn.Execute("DELETE FROM tblMstSalesTax WHERE chrSalesTaxID = 'OTX'")
        StandIn.Execute("DELETE FROM tblTankInventory WHERE chrDriverID = 'O18'")
        StandIn.Execute("DELETE FROM tblItemInventory WHERE chrDriverID = 'O18'")
    End Sub

    ''' <summary>
    ''' Opens Invoice as CustomerRoute's Create Invoice does, adds each (item, quantity), saves, and
    ''' answers the message boxes with the answers given in order (Yes once they run out); returns
    ''' the texts of the boxes.
    ''' </summary>
    Private Shared Function RunInvoice(customer As String, lines As String(,), ParamArray answers() As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim cfg = DirectCast(GetType(Energy_Trac.Invoice).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing), RenroRia.clsConfiguration)
        cfg.DriverID = "O18" : cfg.BillingDate = Date.Today : cfg.DevExpressReports = "Y" : cfg.PrinterName = "OInvoicePrinter"
        cfg.NoOfCopyInvoice = "2" : cfg.InvoiceID = "O18A00041" : cfg.LastUsedSalesTax = ""
        cfg.RouteDirect = True : cfg.RouteDirectCustomer = customer : cfg.EditFormName = "Invoice"
        Using frm As New Energy_Trac.Invoice, watch As New Timer With {.Interval = 100}
            AddHandler watch.Tick, Sub()
                                       For Each f As Form In Application.OpenForms
                                           If TypeOf f Is Energy_Trac.MessageBox AndAlso f.Visible Then
                                               texts.Add(f.Controls.Find("lblMessage", True)(0).Text)
                                               f.DialogResult = If(texts.Count <= answers.Length, answers(texts.Count - 1), DialogResult.Yes)
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            AddHandler frm.Shown, Sub()
                                      Dim item = DirectCast(frm.Controls.Find("cboItem", True)(0), DevExpress.XtraEditors.ComboBoxEdit)
                                      For k As Integer = 0 To lines.GetUpperBound(0)
                                          For i As Integer = 0 To item.Properties.Items.Count - 1
                                              If CStr(item.Properties.Items(i)).StartsWith(lines(k, 0) & " ") Then item.SelectedIndex = i
                                          Next
                                          frm.Controls.Find("txtQuantity", True)(0).Text = lines(k, 1)
                                          Bar(frm, "btnAdd").PerformClick()
                                      Next
                                      Bar(frm, "btnSave").PerformClick()
                                      If Not frm.IsDisposed Then frm.BeginInvoke(New MethodInvoker(AddressOf frm.Close))
                                  End Sub
            watch.Start()
            frm.ShowInTaskbar = False
            frm.ShowDialog()
        End Using
        Return texts
    End Function

    Private Shared Function Bar(frm As Form, name As String) As DevExpress.XtraBars.BarItem
        Return DirectCast(frm.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm), DevExpress.XtraBars.BarItem)
    End Function

    <Fact>
    Public Sub RouteCustomerInvoicedWithTwoItemsWritesLinesTaxDiscountInventoryTicketAndFilesAndPrintsTheInvoice()
        Dim spool As String = Path.Combine(Path.GetTempPath(), "o-spool-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
        Dim lastTick As Object = Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")
        MakeRows("OCUST1", 0)
        Try
            Dim texts = RunInvoice("OCUST1", {{"OI1", "100"}, {"OI2", "2"}})
            Assert.Contains("Is this information correct?", texts)
            ' Price level 2 gives OI1 2.50 (100 gal = 250.00), OI2 has no level price and takes its posted 10.00.
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND patr_no = 'OCUST1'")))
            Assert.Equal(250D, CDec(Scalar("SELECT amount FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND item_no = 'OI1'")))
            Assert.Equal(20D, CDec(Scalar("SELECT amount FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND item_no = 'OI2'")))
            ' The discount: 0.10 a gallon over 50 gallons; the tax: 6% of OI1 less its discount.
            Assert.Equal(-10D, CDec(Scalar("SELECT amount FROM tblDrvSalesDiscount WHERE ticket_no = 'O18A00042'")))
            Assert.Equal(14.4D, CDec(Scalar("SELECT amount FROM tblDrvSalesTax WHERE ticket_no = 'O18A00042'")))
            Assert.Equal(900D, CDec(Scalar("SELECT end_inv FROM tblTankInventory WHERE chrDriverID = 'O18' AND item_no = 'OI1'")))
            Assert.Equal(48D, CDec(Scalar("SELECT decQuantity FROM tblItemInventory WHERE chrDriverID = 'O18' AND chrItemID = 'OI2'")))
            Assert.Equal("O18A00042", CStr(Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")).Trim())
            Dim filed = Directory.GetFiles(Path.Combine(Application.StartupPath, "Invoice"), "O18A00042_Olga Oakes *.pdf")
            Assert.Single(filed)
            Assert.Equal(2, Directory.GetFiles(Path.Combine(spool, "OInvoicePrinter")).Length)
            Assert.Contains("274.40", String.Join("", Directory.GetFiles(Path.Combine(spool, "OInvoicePrinter")).Select(Function(f) File.ReadAllText(f))))
            File.Delete(filed(0))
        Finally
            Cleanup("OCUST1")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_tick'", If(lastTick, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub OverTheCreditLimitAskedAndDeclinedAndAnEmptyQuantityRefusedWriteNothing()
        MakeRows("OCUST2", 150)
        Try
            Dim texts = RunInvoice("OCUST2", {{"OI1", ""}, {"OI1", "100"}}, DialogResult.OK, DialogResult.No)
            Assert.Equal("The quantity is not a number. If there is no amount required, enter a zero. Please try again.", texts(0))
            Assert.Equal("This customer is over the credit limit. Do you want to continue?", texts(1))
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblDrvBillingDetail WHERE patr_no = 'OCUST2'")))
        Finally
            Cleanup("OCUST2")
        End Try
    End Sub
    <Fact>
    Public Sub PricesComeFromSpecialPriceThenLevelThenPostedAndCreditIsOverOnlyPastANonZeroLimit()
        MakeRows("OCUST3", 400)
        StandIn.Execute("INSERT INTO tblMstSpecialPricing (cust_id, initm, bp_no, custprice) VALUES ('OCUST3', 'OI2', '', 8.75)")
        StandIn.Execute("UPDATE tblMstCustomer SET terms = 'O1' WHERE cust_id = 'OCUST3'")
        Try
            Dim inv As New RenroRia.clsInvoice, price As String = "", lien As String = "", terms As String = "", taxable As String = "", msg As String = "", over As Boolean
            Assert.True(inv.GetItemPrice("O18", "OCUST3", "OI2", False, price, lien, terms, False, taxable, msg))
            Assert.Equal(8.75, Val(price))
            Assert.Equal("O1", terms.Trim())
            Assert.Equal("N", taxable.Trim())
            Assert.True(inv.GetItemPrice("O18", "OCUST3", "OI1", False, price, lien, terms, False, taxable, msg))
            Assert.Equal(2.5, Val(price))
            Assert.Equal("Y", taxable.Trim())
            StandIn.Execute("UPDATE tblMstCustomer SET prclvl = '5' WHERE cust_id = 'OCUST3'")
            Assert.True(inv.GetItemPrice("O18", "OCUST3", "OI1", False, price, lien, terms, False, taxable, msg))
            Assert.Equal(3.0, Val(price))
            ' Balance 100: a 300.00 invoice reaches the 400 limit, 300.01 passes it; a limit of 0 is none.
            Assert.True(inv.CheckCreditLimit("OCUST3", 300, over, msg))
            Assert.False(over)
            Assert.True(inv.CheckCreditLimit("OCUST3", 300.01, over, msg))
            Assert.True(over)
            StandIn.Execute("UPDATE tblMstCustomer SET cr = 0 WHERE cust_id = 'OCUST3'")
            Assert.True(inv.CheckCreditLimit("OCUST3", 100000, over, msg))
            Assert.False(over)
        Finally
            StandIn.Execute("DELETE FROM tblMstSpecialPricing WHERE cust_id = 'OCUST3'")
            Cleanup("OCUST3")
        End Try
    End Sub

    <Fact>
    Public Sub ATaxExemptCustomerGetsNoTaxLineAndADiscountNeedsItsMinimumQuantity()
        Dim lastTick As Object = Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_tick'")
        MakeRows("OCUST4", 0)
        StandIn.Execute("UPDATE tblMstCustomer SET tax = 'N' WHERE cust_id = 'OCUST4'")
        Try
            RunInvoice("OCUST4", {{"OI1", "40"}})
            Assert.Equal(100D, CDec(Scalar("SELECT amount FROM tblDrvBillingDetail WHERE ticket_no = 'O18A00042' AND patr_no = 'OCUST4'")))
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblDrvSalesTax WHERE ticket_no = 'O18A00042'")))
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblDrvSalesDiscount WHERE ticket_no = 'O18A00042'")))
            Assert.Equal(100D, CDec(Scalar("SELECT amount FROM tblDrvBillingHeader WHERE ticket_no = 'O18A00042'")))
            For Each f In Directory.GetFiles(Path.Combine(Application.StartupPath, "Invoice"), "O18A00042_*.pdf")
                File.Delete(f)
            Next
        Finally
            Cleanup("OCUST4")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_tick'", If(lastTick, DBNull.Value))
        End Try
    End Sub
End Class
