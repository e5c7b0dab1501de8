''' <summary>
''' RenroRia's clsInvoice and clsConfiguration calls that no screen makes: a metered
''' invoice line, the re-used ticket's data, the print details, sales tax lookups, the invoice
''' count, the version number, a meter record and the day's meter reconciliation, each on rows the test makes.
''' </summary>
Public Class LibraryPrintTests
    Implements IClassFixture(Of StandIn)

    ''' <summary>
    ''' The B23 prefix on both keys lets Cleanup's LIKE 'B23%' patterns catch every row these tests
    ''' add, including the tickets B23D1, B23BD and B23T2.
    ''' </summary>
    Private Const Customer As String = "B23C1"
    Private Const Ticket As String = "B23T1"

    ''' <summary>
    ''' Deletes by ticket prefix and customer so each test starts and ends without B23 rows. The
    ''' recent-customer row goes before the customer row.
    ''' </summary>
    Private Shared Sub Cleanup()
        For Each table In {"tblDrvBillingDetail", "tblDrvBillingHeader", "tblDrvSalesTax", "tblDrvDelDocDetail", "tblDrvDelDocSplits", "tblDrvTicketComments"}
            StandIn.Execute("DELETE FROM " & table & " WHERE ticket_no LIKE 'B23%'")
        Next
        StandIn.Execute("DELETE FROM tblMeterRecord WHERE TicketNo LIKE 'B23%'")
        StandIn.Execute("DELETE FROM tblRecentCustomers WHERE cust_id = @p0", Customer)
        StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id = @p0", Customer)
    End Sub

    <Fact>
    Public Sub AMeteredInvoiceLineIsWrittenWithItsMeterReadingAndTheTicketCanBeUsedAgain()
        ' splits starts at -1, so if GetReuseSplitData never sets it, the count check below fails
        ' instead of passing on a default 0.
        Dim inv As New RenroRia.clsInvoice, msg As String = "", splits As Integer = -1
        Try
            StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, lname, fname) VALUES (@p0, 'Meter', 'Bea')", Customer)
            ' The line is quantity 150 at 2.07 for 310.50. The meter readings 1200 and 1350 span
            ' the same 150 gallons the meter row is checked for.
            Assert.True(inv.InsertInvoiceDetailwithmeter(Ticket, Customer, "1", New Date(2025, 3, 4), 310.5, 150, 2.07, "GAL", "Heating oil", 80, "I", "B23",
                "1", 0, "01", "4000", "B23OIL", "", "", 0, 0, "", 0, 0, "", 0, 0, 0, "", "", "D", "T", "", 0, False, False, "", "", 0, "", "", 0,
                "", "", 0, "", New Date(2025, 3, 4), 1200, 1350, 98765.4, "M-77", "TRK9", "B23", 1, "INV", "07:15", 0, 0, "", "OIL", "", msg), msg)
            ' 150 × 2.07 = 310.5, so the stored amount is the priced quantity.
            Assert.Equal(310.5D, CDec(StandIn.Scalar("SELECT amount FROM tblDrvBillingDetail WHERE ticket_no = @p0 AND item_no = 'B23OIL'", Ticket)))
            Assert.Equal(150D, CDec(StandIn.Scalar("SELECT EndGallons - StartGallons FROM tblMeterRecord WHERE TicketNo = @p0 AND Type = 'INV' AND ItemID = 'B23OIL' AND MeterSaleTicket = 'M-77'", Ticket)))

            ' The ticket used again: its lines, its fuel tax lines and how many splits it has.
            StandIn.Execute("INSERT INTO tblDrvSalesTax (ticket_no, patr_no, amount, description, fuel_tax_id) VALUES (@p0, @p1, 12.5, 'State fuel tax', 'F1')", Ticket, Customer)
            ' Two split rows for the ticket; GetReuseSplitData is expected to count exactly these
            ' two.
            StandIn.Execute("INSERT INTO tblDrvDelDocSplits (rec_type, ticket_no, patr1) VALUES ('S', @p0, @p1), ('S', @p0, @p1)", Ticket, Customer)
            ' The re-use reads run only after the tax and split rows exist, so each has something
            ' to load.
            Assert.True(inv.GetReUseTicket(Ticket, msg), msg)
            Assert.True(inv.GetReUseFuelTaxes(Ticket, msg), msg)
            Assert.True(inv.GetReuseSplitData(splits, Ticket, msg), msg)
            Assert.Equal(2, splits)
        Finally
            ' Runs even when an assertion fails, so a broken run leaves no B23 rows for the next
            ' test.
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub TheInvoiceAndDeliveryDocumentPrintDetailsHoldTheTicketsLinesAndComment()
        Dim inv As New RenroRia.clsInvoice, msg As String = "", ds As New DataSet
        Try
            StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, lname, fname) VALUES (@p0, 'Print', 'Pat')", Customer)
            ' Billing detail for the invoice print. The delivery document line below uses its own
            ' ticket, B23D1, so the two prints read separate rows.
            StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, patr_no, sdate, item_no, description, quantity, unit_price, amount) VALUES (@p0, @p1, '2025-03-04', 'B23LP', 'Propane', 100, 1.5, 150)", Ticket, Customer)
            StandIn.Execute("INSERT INTO tblDrvDelDocDetail (ticket_no, patr_no, sdate, item_no, ovr_desc, quantity, unit_price) VALUES ('B23D1', @p0, '2025-03-04', 'B23LP', 'Propane delivered', 40, 1.5)", Customer)
            StandIn.Execute("INSERT INTO tblDrvTicketComments (ticket_no, chrCommentType, chrComment) VALUES (@p0, 'INV', 'Gate code 1234')", Ticket)

            ' The invoice print fills ds's tblInvoicePrintDetail. The customer name is checked as
            ' first name then last name, "Pat Print", from the row inserted above.
            Assert.True(inv.GetInvoicePrintDetail("B23", "Bo Driver", Ticket, "INV", "Coop", "Main St", "Town", "07:15", Customer, 150, 0, 0, 150, True, Ticket, ds, msg), msg)
            Dim row As DataRow = ds.Tables("tblInvoicePrintDetail").Rows(0)
            Assert.Equal("B23LP", row("Item #"))
            Assert.Equal("Pat Print", row("CustomerName"))
            Assert.Equal("Gate code 1234", CStr(row("TicketComment")).Trim)

            ' The same DataSet and table name are used again, and Rows(0) is read afterwards, so
            ' the delivery document's line is expected first. 40 × 1.5 gives the "60.00" Item
            ' Total, a two-decimal string.
            Assert.True(inv.GetDelDocPrintDetail("B23", "Bo Driver", "B23D1", "INV", "Y", "Coop", "Main St", "Town", "07:15", Customer, 60, 0, 0, 60, False, "B23D1", "N", ds, msg), msg)
            row = ds.Tables("tblInvoicePrintDetail").Rows(0)
            Assert.Equal("Propane delivered", CStr(row("Description")).Trim)
            Assert.Equal("60.00", row("Item Total"))
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub TheReceiptPrintDetailReadsBackTheLinesWritten()
        Dim inv As New RenroRia.clsInvoice, msg As String = "", ds As New DataSet
        Try
            ' The row is written straight into the print table. Other rows may already be there,
            ' so the check below looks for it with Contains rather than by position.
            StandIn.Execute("INSERT INTO tblReceiptPrintDetail (TicketID, CustomerName, DetailLine) VALUES ('B23R1', 'Rae Receipt', 'Cash 60.00')")
            Assert.True(inv.GetReceiptPrintDetail(ds, msg), msg)
            Assert.Contains(ds.Tables("tblReceiptPrintDetail").Rows.Cast(Of DataRow),
                            Function(r) CStr(r("TicketID")).Trim = "B23R1" AndAlso CStr(r("DetailLine")).Trim = "Cash 60.00")
        Finally
            StandIn.Execute("DELETE FROM tblReceiptPrintDetail WHERE TicketID = 'B23R1'")
        End Try
    End Sub

    <Fact>
    Public Sub TheSalesTaxRateAndTheAccountOfTheCityAreFound()
        Dim inv As New RenroRia.clsInvoice, msg As String = "", rate As Double, acct As String = "", county As String = ""
        Try
            ' Three rates for state ZB at state, county and city level, each with its own account,
            ' so the lookups must choose by level.
            StandIn.Execute("INSERT INTO tblMstSalesTax (chrSalesTaxID, chrState, chrCounty, chrCity, decRate, chrAcct) VALUES " &
                            "('B23S', 'ZB', '', '', 0.04, 'ST-B23'), ('B23C', 'ZB', 'Blue', '', 0.01, 'CO-B23'), ('Bx', 'ZB', 'Blue', 'Lake', 0.0725, 'CI-B23')")
            ' Looked up by tax ID alone; 0.0725 is the city row's rate, compared to 7 decimals.
            Assert.True(inv.GetReuseSalesTaxData(rate, "Bx", msg), msg)
            Assert.Equal(0.0725, rate, 7)
            ' With city Lake given, the city row's account CI-B23 is expected, not the county's or
            ' the state's.
            Assert.True(inv.GetSalesTaxAccount("ZB", "Blue", "Lake", acct, county, msg), msg)
            Assert.Equal("CI-B23", acct)
            Assert.Equal("Blue", county)
        Finally
            ' Deleting by state removes all three rows, including 'Bx', which lacks the B23
            ' prefix.
            StandIn.Execute("DELETE FROM tblMstSalesTax WHERE chrState = 'ZB'")
        End Try
    End Sub

    <Fact>
    Public Sub TheInvoiceCountCountsTheTicketsAndTheVersionNumberIsSet()
        Dim config As New RenroRia.clsConfiguration, msg As String = "", before As Integer, after As Integer
        ' The current version is kept so the Finally block can restore it after the test blanks
        ' it.
        Dim version As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'versionnumber'")
        Try
            Assert.True(config.CheckInvoiceCount(before, msg), msg)
            StandIn.Execute("INSERT INTO tblDrvBillingHeader (ticket_no, patr_no) VALUES ('B23I1', @p0), ('B23I2', @p0)", Customer)
            Assert.True(config.CheckInvoiceCount(after, msg), msg)
            ' Comparing before and after counts makes the check hold whatever headers already
            ' exist: two inserts add exactly 2.
            Assert.Equal(before + 2, after)

            ' Blanked so UpdateVersionNumber must write a value, which is then checked for the
            ' digits.digits.digits form.
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = '' WHERE chrID = 'versionnumber'")
            Assert.True(config.UpdateVersionNumber(msg), msg)
            Assert.Matches("^\d+\.\d+\.\d+$", CStr(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'versionnumber'")).Trim)
        Finally
            StandIn.Execute("DELETE FROM tblDrvBillingHeader WHERE ticket_no LIKE 'B23I%'")
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'versionnumber'", version)
        End Try
    End Sub

    <Fact>
    Public Sub AMeterRecordIsReadByItsTypeAndTheDaysReconciliationShowsEachMetersDifference()
        Dim inv As New RenroRia.clsInvoice, eod As New RenroRia.clsEndOfDay, ds As New DataSet, msg As String = ""
        Try
            ' Begin day at 1000 and 500; a transfer of 100 and 40 that moved the totalizers 100 and 45.
            StandIn.Execute("INSERT INTO tblMeterRecord (MeterRecordDate, TicketNo, Type, TotalizerRegister, TotalizerRegister2) VALUES ('2011-03-05', 'B23BD', 'BD', 1000, 500)")
            ' Meter 1 delivered 100 and its totalizer moved 1000→1100; meter 2 delivered 40 but
            ' moved 500→545.
            StandIn.Execute("INSERT INTO tblMeterRecord (MeterRecordDate, TicketNo, Type, ItemID, StartGallons, EndGallons, TotalizerRegister, ItemID2, EndGallons2, TotalizerRegister2) " &
                            "VALUES ('2011-03-05', 'B23T2', 'TRN', 'B23A', 0, 100, 1100, 'B23B', 40, 545)")
            Dim id As Integer = CInt(StandIn.Scalar("SELECT intMeterRecordID FROM tblMeterRecord WHERE TicketNo = 'B23T2'"))
            Assert.True(inv.GetMeterRecord(id, "TRN", ds, msg), msg)
            Assert.Equal("B23A", CStr(ds.Tables("tblMeterRecord").Rows.Cast(Of DataRow).Single()("ItemID")))
            Dim other As New DataSet
            ' The same record ID under type INV returns no rows, so the type has to match as well
            ' as the ID.
            Assert.True(inv.GetMeterRecord(id, "INV", other, msg), msg)
            Assert.Equal(0, other.Tables("tblMeterRecord").Rows.Count)

            ' The date is passed as "3/5/2011" text and must match the rows' 2011-03-05.
            Assert.True(eod.GetPrintdetailmeterReconcilation1("3/5/2011", ds, msg), msg)
            Assert.True(eod.GetPrintdetailmeterReconcilation2("3/5/2011", ds, msg), msg)
            ' First reconciliation: meter 1 moved 100 for 100 delivered, so TRN's difference is
            ' 0.00. BD rows show 0.00 too.
            Assert.Equal({"BD|0.00", "TRN|0.00"}, ds.Tables("tblPrintDetailMeterReconcilation1").Rows.Cast(Of DataRow).Select(Function(r) r("Type") & "|" & CDec(r("Difference")).ToString("0.00")).ToArray)
            ' Second reconciliation: meter 2 moved 45 for 40 delivered, giving the 5.00
            ' difference.
            Assert.Equal({"BD|0.00", "TRN|5.00"}, ds.Tables("tblPrintDetailMeterReconcilation2").Rows.Cast(Of DataRow).Select(Function(r) r("Type") & "|" & CDec(r("Difference")).ToString("0.00")).ToArray)
        Finally
            ' Removes the B23BD and B23T2 meter rows through Cleanup's TicketNo LIKE 'B23%'.
            Cleanup()
        End Try
    End Sub
End Class
