''' <summary>
''' RenroRia's customer, display, route, receive and end of day methods that no EnergyTrac screen
''' calls, each run once over the SQL Server stand-in on rows the test makes (IDs with XC23/9231C).
''' </summary>
Public Class LibraryOfficeTests
    Implements IClassFixture(Of StandIn)

    Private Shared ReadOnly Day As New Date(2011, 11, 23)

    ''' <summary>
    ''' Three customers share a last name but differ in ID prefix and city, so the list filter has
    ''' two customers to exclude. The helper is shared by several tests.
    ''' </summary>
    Private Shared Sub AddCustomers()
        StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, fname, lname, city) VALUES ('9231C1', 'Ada', 'XcMiller', 'Ames'), " &
                        "('9231C2', 'Bob', 'XcMiller', 'Boone'), ('XC23C3', 'Cy', 'XcMiller', 'Ames')")
    End Sub

    Private Shared Sub RemoveCustomers()
        StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id IN ('9231C1', '9231C2', 'XC23C3')")
    End Sub

    <Fact>
    Public Sub CustomerLookupsFindTheFilteredListTheDetailAndTheTickets()
        AddCustomers()
        ' The ticket header carries an amount of 50. Its two detail lines carry quantities 20 and
        ' 30.
        StandIn.Execute("INSERT INTO tblDrvBillingHeader (ticket_no, bdate, tran_type, patr_no, amount) VALUES ('XC2301', @p0, 'INV', '9231C1', 50)", Day)
        StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, patr_no, sdate, item_no, quantity) VALUES ('XC2301', '9231C1', @p0, 'XC23ITEM', 20), ('XC2301', '9231C1', @p0, 'XC23ITEM', 30)", Day)
        Try
            Dim customer As New RenroRia.clsCustomer, ds As New DataSet, msg As String = ""
            ' Of the three XcMillers only 9231C1 has a number beginning 9231 and lives in Ames.
            Assert.True(customer.GetCustomerListByCust_IdFilter("XcMiller", 9231, "Ames", ds, msg), msg)
            ' IDs are trimmed before comparing, so padding does not affect the match.
            Assert.Equal({"9231C1"}, ds.Tables("CustomerList").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("cust_id")).Trim).ToArray)

            Assert.True(customer.Customer_GetDetail("9231C1", ds, msg), msg)
            ' CustomerDetail holds label/value rows, and the Name row joins first and last name
            ' with a space.
            Assert.Equal("Ada XcMiller", ds.Tables("CustomerDetail").Select("chrLabel = 'Name'")(0)("chrValue"))

            Assert.True(customer.GetCustomerSalesViewticket("9231C1", ds, msg), msg)
            ' Single fails unless exactly one ticket row comes back for the customer.
            Dim ticket As DataRow = ds.Tables("Table").Rows.Cast(Of DataRow).Single
            Assert.Equal("XC2301", CStr(ticket("Ticket #")).Trim)
            ' Lines counts the two detail rows of the ticket.
            Assert.Equal(2, CInt(ticket("Lines")))
            Assert.Equal(50D, CDec(ticket("Total")))
        Finally
            StandIn.Execute("DELETE FROM tblDrvBillingDetail WHERE ticket_no = 'XC2301'")
            StandIn.Execute("DELETE FROM tblDrvBillingHeader WHERE ticket_no = 'XC2301'")
            RemoveCustomers()
        End Try
    End Sub

    <Fact>
    Public Sub DriverConfirmationConfirmsAKnownDriverWithItsName()
        StandIn.Execute("INSERT INTO tblMstLocation (bp_no, bpname) VALUES ('XC1', 'XC Plant')")
        Try
            Dim invoice As New RenroRia.clsInvoice, confirm As Boolean, name As String = "", msg As String = ""
            ' The ID is looked up in tblMstLocation by bp_no. The name comes back through a ByRef
            ' argument and is trimmed before comparing.
            Assert.True(invoice.GetDriverConfirmation("XC1", confirm, name, msg), msg)
            Assert.True(confirm)
            Assert.Equal("XC Plant", name.Trim)
            ' An unknown ID is not an error: the call returns True with confirm False and the name
            ' left empty.
            Assert.True(invoice.GetDriverConfirmation("XC9", confirm, name, msg), msg)
            Assert.False(confirm)
            Assert.Equal("", name)
        Finally
            StandIn.Execute("DELETE FROM tblMstLocation WHERE bp_no = 'XC1'")
        End Try
    End Sub

    ''' <summary>
    ''' The view joins an exemption row to its customer, item and fuel tax rows and shows each as
    ''' text built from several fields.
    ''' </summary>
    <Fact>
    Public Sub FuelTaxExemptViewNamesTheCustomerTheItemAndTheTax()
        AddCustomers()
        StandIn.Execute("INSERT INTO tblMstItemMaster1 (initm, indesc) VALUES ('XC23ITEM', 'XC Diesel')")
        StandIn.Execute("INSERT INTO tblMstFuelTax (chrFuelTaxID, chrDescription) VALUES ('XC23T', 'XC road tax')")
        StandIn.Execute("INSERT INTO tblMstFuelTaxExempt (patr_no, item_no, state, tax_no) VALUES ('9231C1', 'XC23ITEM', 'IA', 'XC23T')")
        Try
            Dim display As New RenroRia.clsDisplayFile, ds As New DataSet, msg As String = ""
            Assert.True(display.GetFuelTaxExemptView(ds, msg), msg)
            ' The Name column joins the ID, first name and last name with spaces, which is how
            ' this test's row is found.
            Dim row As DataRow = ds.Tables("Table").Select("Name = '9231C1 Ada XcMiller'").Single
            Assert.Equal("XC23ITEM XC Diesel", row("Item"))
            Assert.Equal("IA XC23T XC road tax", row("Tax Desc"))
        Finally
            StandIn.Execute("DELETE FROM tblMstFuelTaxExempt WHERE patr_no = '9231C1'")
            StandIn.Execute("DELETE FROM tblMstFuelTax WHERE chrFuelTaxID = 'XC23T'")
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm = 'XC23ITEM'")
            RemoveCustomers()
        End Try
    End Sub

    <Fact>
    Public Sub LastUsedLocationsAndRouteSettingsAreKeptInTheSettings()
        ' Five setting keys, in the same order as the expected values below.
        Dim keys = {"splits_location", "bookings_location", "routes_location", "lastrouteorder", "lasttankstoinclude"}
        ' Each key's current value is saved first so the Finally can restore it.
        Dim saved = keys.Select(Function(k) StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = @p0", k)).ToArray
        Try
            Dim display As New RenroRia.clsDisplayFile, route As New RenroRia.clsBeginDayProcedure, msg As String = ""
            Assert.True(display.UpdateLastUsedSplitsLocation("XS1", msg), msg)
            Assert.True(display.UpdateLastUsedBookingsLocation("XB1", msg), msg)
            Assert.True(route.UpdateLastUsedRoutesLocation("XR1", msg), msg)
            ' The two arguments land in lastrouteorder and lasttankstoinclude, in that order.
            Assert.True(route.UpdateRouteLastUsed("2", "3", msg), msg)
            ' TRIM in SQL removes padding before the values are compared.
            Dim now = keys.Select(Function(k) CStr(StandIn.Scalar("SELECT TRIM(chrParamValue) FROM tblMstConfig WHERE chrID = @p0", k))).ToArray
            Assert.Equal({"XS1", "XB1", "XR1", "2", "3"}, now)
        Finally
            For k As Integer = 0 To keys.Length - 1
                ' A Nothing from Scalar is written back as DBNull.Value.
                StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = @p1", If(saved(k), DBNull.Value), keys(k))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub RouteSelectionListsTheStopsOfTheSelectedRoutes()
        AddCustomers()
        ' Route XCR1 has stops 1 and 2 for the 9231 customers. XC23C3 sits alone on route XCR2.
        StandIn.Execute("INSERT INTO tblMstRoutes (dmdriv, dmrtpr, rmrte, dmrtsq, dmpat, dmtank) VALUES " &
                        "('XC1', '1', 'XCR1', 1, '9231C1', 1), ('XC1', '1', 'XCR1', 2, '9231C2', 1), ('XC1', '1', 'XCR2', 1, 'XC23C3', 1)")
        Try
            Dim route As New RenroRia.clsBeginDayProcedure, ds As New DataSet, msg As String = ""
            ' The three filters are SQL fragments joined as given, so the second and third each
            ' begin with " And ".
            Assert.True(route.GetRouteSelection("(dmdriv In ('XC1'))", " And (dmrtpr In ('1'))", " And (rmrte In ('XCR1'))", ds, msg), msg)
            ' The XCR2 stop is filtered out, leaving the two XCR1 customers.
            Assert.Equal({"9231C1", "9231C2"}, ds.Tables("RouteSelection").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("dmpat")).Trim).ToArray)
            Assert.Equal("Ada XcMiller", ds.Tables("RouteSelection").Rows(0)("CustomerName"))
        Finally
            StandIn.Execute("DELETE FROM tblMstRoutes WHERE dmdriv = 'XC1'")
            RemoveCustomers()
        End Try
    End Sub

    <Fact>
    Public Sub CustomerChangesDropCustomersTheOfficeNoLongerSends()
        AddCustomers()
        ' XC23GONE has no tblMstCustomer row, unlike 9231C1.
        StandIn.Execute("INSERT INTO tblRecentCustomers (cust_id) VALUES ('9231C1'), ('XC23GONE')")
        StandIn.Execute("INSERT INTO tblDriverRoutes (dmdriv, rmrte, dmpat) VALUES ('XC1', 'XCR1', '9231C1'), ('XC1', 'XCR1', 'XC23GONE')")
        Try
            Dim transfer As New RenroRia.clsFileTransfer, msg As String = ""
            Assert.True(transfer.UpdateCustomerChanges(msg), msg)
            ' Of the two recent customers, one remains, and the next check shows it is 9231C1.
            Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblRecentCustomers WHERE cust_id IN ('9231C1', 'XC23GONE')")))
            Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblRecentCustomers WHERE cust_id = '9231C1'")))
            ' GROUP_CONCAT shows that only 9231C1's route stop remains for driver XC1.
            Assert.Equal("9231C1", CStr(StandIn.Scalar("SELECT GROUP_CONCAT(TRIM(dmpat)) FROM tblDriverRoutes WHERE dmdriv = 'XC1'")))
        Finally
            StandIn.Execute("DELETE FROM tblRecentCustomers WHERE cust_id IN ('9231C1', 'XC23GONE')")
            StandIn.Execute("DELETE FROM tblDriverRoutes WHERE dmdriv = 'XC1'")
            RemoveCustomers()
        End Try
    End Sub

    <Fact>
    Public Sub SalesJournalSectionsAndTheSubstitutesOfTheBillingDate()
        ' The ticket is on driver XC1, the driver the journal calls ask for.
        StandIn.Execute("INSERT INTO tblDrvBillingHeader (ticket_no, bdate, tran_type, patr_no, driver_no, amount) VALUES ('XC2301', @p0, 'INV', '9231C1', 'XC1', 50)", Day)
        StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, patr_no, sdate, item_no, quantity) VALUES ('XC2301', '9231C1', @p0, 'XC23ITEM', 20), ('XC2301', '9231C1', @p0, 'XC23ITEM', 30)", Day)
        StandIn.Execute("INSERT INTO tblDrvReceipts (ticket_no, patr_no, sdate, amount, pay_type, chrPayTypeDesc) VALUES ('XC2302', '9231C1', @p0, 75, 'C', 'Cash')", Day)
        ' A transfer of 40 of the item moves from XC1 to XC2 on the same day.
        StandIn.Execute("INSERT INTO tblDrvTransfers (ticket_no, tran_type, item_no, quantity, from_loc, to_loc, tdate) VALUES ('XC2303', 'TRN', 'XC23ITEM', 40, 'XC1', 'XC2', @p0)", Day)
        ' A cross-reference row records XC23SUB as the substitute sold for XC23ITEM on ticket
        ' XC2301.
        StandIn.Execute("INSERT INTO tblDrvItemCrossReference (chrSoldItem, chrSubstituteItem, dtBillingDate, chrTicketID) VALUES ('XC23ITEM', 'XC23SUB', @p0, 'XC2301')", Day)
        Try
            Dim eod As New RenroRia.clsEndOfDay, ds As New DataSet, msg As String = ""
            Dim lines = Function(table As String) ds.Tables(table).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("DetailLine"))).ToList
            ' All four journal calls take the same argument list. Each fills a table whose
            ' DetailLine column holds one formatted line per entry.
            Assert.True(eod.GetSalesJournalSalesPrintDetail("XC1", "XC Driver", "Coop", "", "", "06:00", Day, Day, 0, 0, 50, 40, 0, 0, 0, 0, 0, False, "AGRIS", ds, msg), msg)
            Assert.Contains(lines("tblSalesJournalSalesPrintDetail"), Function(l) l.StartsWith("XC2301") AndAlso l.Contains("50.00"))
            ' A new DataSet keeps the print call's rows out of the grid call's table, which has
            ' the same name.
            ds = New DataSet
            Assert.True(eod.GetSalesJournalSalesGridDetail("XC1", "XC Driver", "Coop", "", "", "06:00", Day, Day, 0, 0, 50, 40, 0, 0, 0, 0, 0, False, "AGRIS", ds, msg), msg)
            Assert.Contains(lines("tblSalesJournalSalesPrintDetail"), Function(l) l.StartsWith("XC2301") AndAlso l.Contains("9231C1"))
            Assert.True(eod.GetSalesJournalGalPrintDetail("XC1", "XC Driver", "Coop", "", "", "06:00", Day, Day, 0, 0, 50, 40, 0, 0, 0, 0, 0, False, "AGRIS", ds, msg), msg)
            ' The item line is expected to show 50.00 and 40.00. The billing quantities 20 + 30
            ' make 50, and the transfer moved 40.
            Assert.Contains(lines("tblSalesJournalGalPrintDetail"), Function(l) l.StartsWith("XC23ITEM") AndAlso l.Contains("50.00") AndAlso l.Contains("40.00"))
            Assert.True(eod.GetSalesJournalReceiptPrintDetail("XC1", "XC Driver", "Coop", "", "", "06:00", Day, Day, 0, 0, 50, 40, 0, 0, 0, 0, 0, False, "AGRIS", ds, msg), msg)
            ' The receipt line begins with its ticket number and shows the amount of 75 as 75.00.
            Assert.Contains(lines("tblSalesJournalReceiptPrintDetail"), Function(l) l.StartsWith("XC2302") AndAlso l.Contains("75.00"))
            ' The lookup goes by billing day and substitute item and returns the sold item. Single
            ' fails unless exactly one match is found.
            Assert.True(eod.GetSubstituteXRef(Day, "XC23SUB", ds, msg), msg)
            Assert.Equal("XC23ITEM", CStr(ds.Tables("tblSubstituteXRef").Rows.Cast(Of DataRow).Single()("chrSoldItem")).Trim)
        Finally
            StandIn.Execute("DELETE FROM tblDrvItemCrossReference WHERE chrTicketID = 'XC2301'")
            StandIn.Execute("DELETE FROM tblDrvTransfers WHERE ticket_no = 'XC2303'")
            StandIn.Execute("DELETE FROM tblDrvReceipts WHERE ticket_no = 'XC2302'")
            StandIn.Execute("DELETE FROM tblDrvBillingDetail WHERE ticket_no = 'XC2301'")
            StandIn.Execute("DELETE FROM tblDrvBillingHeader WHERE ticket_no = 'XC2301'")
        End Try
    End Sub
End Class
