''' <summary>
''' RenroRia's clsInvoice methods (and clsConfiguration.GetSpecialPetroItem) that no EnergyTrac
''' screen calls, each run once over the stand-in on rows made here (IDs XA23…, driver XA3).
''' </summary>
Public Class LibraryInvoiceTests
    Implements IClassFixture(Of StandIn)

    ''' <summary>
    ''' Seeds two customers, two tanks for the first, one lot split 60/40 between them and two
    ''' bookings for the first. It then checks four list readers against those rows. The Finally
    ''' deletes in reverse order of insertion, so a failed assertion leaves nothing behind for the
    ''' next run.
    ''' </summary>
    <Fact>
    Public Sub TheCustomersTanksSplitsAndBookingsAreListed()
        Dim inv As New RenroRia.clsInvoice, ds As New DataSet, msg As String = "", bookings As String = ""
        StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, fname, lname) VALUES ('XA23C1', 'Ann', 'Lee'), ('XA23C2', 'Bob', 'Ray')")
        ' Tank '2' is inserted before tank '1', so the expected order 1, 2 below shows the list
        ' comes back sorted rather than in insert order.
        StandIn.Execute("INSERT INTO tblMstCustomerTank (cust_id, tank_no, tank_size, item_no, tank_desc) VALUES ('XA23C1', '2', 500, 'XA23I1', 'House'), ('XA23C1', '1', 250, 'XA23I1', 'Shop')")
        StandIn.Execute("INSERT INTO tblMstSplits (splot, spcust, sploc, spprct) VALUES ('XA23L1', 'XA23C1', 'XA3', 60), ('XA23L1', 'XA23C2', 'XA3', 40)")
        StandIn.Execute("INSERT INTO tblMstBookings (cust_id, initm, BkdAmt) VALUES ('XA23C1', 'XA23I1', 100), ('XA23C1', 'XA23I1', 50)")
        Try
            Assert.True(inv.GetCustomerTankList("XA23C1", "XA3", "N", ds, msg), msg)
            Dim tanks As DataTable = ds.Tables("tblTanks")
            ' Values are trimmed before comparing, so padding on the stored tank numbers does not
            ' affect the check.
            Assert.Equal({"1", "2"}, tanks.Rows.Cast(Of DataRow).Select(Function(r) Trim(r("dmtank"))).ToArray())
            Assert.Equal("Shop", Trim(tanks.Rows(0)("dmdesc")))
            Assert.Equal(250D, CDec(tanks.Rows(0)("dmtsze")))

            Assert.True(inv.GetCustomerSplitsInfo("XA23C1", "XA3", ds, msg), msg)
            Dim info As DataRow = ds.Tables("tblCustomerSplitsInfo").Rows(0)
            ' One row describes the lot from XA23C1's side: its own share is 60, the lot has 2
            ' customers, and the shares add to 60 + 40 = 100.
            Assert.Equal(1, ds.Tables("tblCustomerSplitsInfo").Rows.Count)
            Assert.Equal(60D, CDec(info("spprct")))
            Assert.Equal(2, CInt(info("intCustomers")))
            Assert.Equal(100D, CDec(info("decTotalPercent")))

            ' Asked from XA23C2's side, the lot still lists both customers, each as first and last
            ' name joined by a space.
            Assert.True(inv.GetCustomerSplitsByLot("XA23L1", "XA23C2", ds, msg), msg)
            Dim split As DataTable = ds.Tables("tblCustomerSplits")
            Assert.Equal({"Ann Lee", "Bob Ray"}, split.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("chrName"))).ToArray())
            ' The fill adds to the rows the table holds, so the second lot is read into a new DataSet.
            Dim other As New DataSet
            ' A customer with no share in the lot still makes the call return True, with an empty
            ' table rather than a failure.
            Assert.True(inv.GetCustomerSplitsByLot("XA23L1", "XA23C9", other, msg), msg)
            Assert.Equal(0, other.Tables("tblCustomerSplits").Rows.Count)

            ' The output is the number of booking rows as a string. The two rows of 100 and 50
            ' give "2", not their sum 150, and a customer with no bookings gets "0".
            Assert.True(inv.CheckBookingCustomer("XA23C1", bookings, msg), msg)
            Assert.Equal("2", bookings)
            Assert.True(inv.CheckBookingCustomer("XA23C2", bookings, msg), msg)
            Assert.Equal("0", bookings)
        Finally
            StandIn.Execute("DELETE FROM tblMstBookings WHERE cust_id = 'XA23C1'")
            StandIn.Execute("DELETE FROM tblMstSplits WHERE splot = 'XA23L1'")
            StandIn.Execute("DELETE FROM tblMstCustomerTank WHERE cust_id = 'XA23C1'")
            StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id IN ('XA23C1', 'XA23C2')")
        End Try
    End Sub

    ''' <summary>
    ''' One item fills every field, and the other leaves its terms and prepaid flag NULL, so each
    ''' getter is tried on a filled and on a null value.
    ''' </summary>
    <Fact>
    Public Sub TheItemsAccountTermsAndFlagsComeBackThroughOutputParameters()
        Dim inv As New RenroRia.clsInvoice, msg As String = ""
        StandIn.Execute("INSERT INTO tblMstItemMaster1 (initm, indesc, salact, uom, trm, chrPercentOrGal, chrPrepaidSalesTax) VALUES ('XA23I1', 'Propane', 'XA23-4000', 'GAL', '3A', 'P', 'Y'), ('XA23I2', 'Oil', 'XA23-4100', 'QT', NULL, 'G', NULL)")
        StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, chrPrepaidTax) VALUES ('XA23C1', 'Y')")
        Try
            Dim acct As String = "", uom As String = "", terms As String = "", flag As String = "", percent As Boolean
            ' The sales account and unit of measure come back through the two ByRef arguments and
            ' are trimmed before comparing.
            Assert.True(inv.GetSalesAccount("XA23I1", "XA3", acct, uom, msg), msg)
            Assert.Equal(("XA23-4000", "GAL"), (Trim(acct), Trim(uom)))
            ' Terms are looked up by sales account, not by item: account XA23-4000 belongs to
            ' XA23I1, whose trm is '3A'.
            Assert.True(inv.GetAG21Terms("XA23-4000", terms, msg), msg)
            Assert.Equal("3A", terms)
            ' The account whose item has a NULL trm still returns True, and the terms come back
            ' blank once trimmed.
            Assert.True(inv.GetAG21Terms("XA23-4100", terms, msg), msg)
            Assert.Equal("", Trim(terms))

            ' chrPercentOrGal 'P' comes back as True and 'G' as False in the Boolean output.
            Assert.True(inv.GetPercentOrGal("XA23I1", percent, New DataSet, msg), msg)
            Assert.True(percent)
            Assert.True(inv.GetPercentOrGal("XA23I2", percent, New DataSet, msg), msg)
            Assert.False(percent)

            Assert.True(inv.GetPrepaidSalesTaxItem("XA23I1", flag, New DataSet, msg), msg)
            Assert.Equal("Y", flag)
            ' A NULL chrPrepaidSalesTax on the item comes back as "N" rather than empty.
            Assert.True(inv.GetPrepaidSalesTaxItem("XA23I2", flag, New DataSet, msg), msg)
            Assert.Equal("N", flag)
            ' The customer-level flag is read from tblMstCustomer.chrPrepaidTax, separate from the
            ' item's flag.
            Assert.True(inv.GetPrepaidSalesTaxValue("XA23C1", flag, New DataSet, msg), msg)
            Assert.Equal("Y", flag)
        Finally
            StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id = 'XA23C1'")
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm IN ('XA23I1', 'XA23I2')")
        End Try
    End Sub

    ''' <summary>
    ''' With "Y", GetTermsList keeps only the trcash 'Y' row in tblTerms. GetTermsList1 with "N"
    ''' writes both rows into tblTermsCheck in the same DataSet.
    ''' </summary>
    <Fact>
    Public Sub TheTermsListsHoldOnlyTheCashTermsForACashSale()
        Dim inv As New RenroRia.clsInvoice, ds As New DataSet, msg As String = ""
        StandIn.Execute("INSERT INTO tblMstTerms (chrTermsCode, chrDescription, trcash) VALUES ('A~', 'XA23 cash', 'Y'), ('A^', 'XA23 charge', 'N')")
        Try
            Assert.True(inv.GetTermsList("XA3", "Y", ds, msg), msg)
            Assert.True(inv.GetTermsList1("XA3", "N", ds, msg), msg)
            ' The database may hold other terms, so only codes beginning with "A" are compared.
            Dim codes = Function(t As String) ds.Tables(t).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("trtrm"))).Where(Function(c) c.StartsWith("A")).ToArray()
            Assert.Equal({"A~"}, codes("tblTerms"))
            ' No order is asserted for tblTermsCheck, so the codes are sorted ordinally before
            ' comparing.
            Assert.Equal({"A^", "A~"}, codes("tblTermsCheck").OrderBy(Function(c) c, StringComparer.Ordinal).ToArray())
        Finally
            StandIn.Execute("DELETE FROM tblMstTerms WHERE chrTermsCode IN ('A~', 'A^')")
        End Try
    End Sub

    <Fact>
    Public Sub TheSalesStateNameAndTheStatusCodesAreRead()
        Dim inv As New RenroRia.clsInvoice, ds As New DataSet, msg As String = "", name As String = ""
        StandIn.Execute("INSERT INTO tblMstSalesTax (chrSalesTaxID, chrState, chrStateName) VALUES ('XA23T1', 'A~', 'Xanadu')")
        StandIn.Execute("INSERT INTO tblMstStatusCodes (chrID, chrDesc) VALUES ('{', 'XA23 on hold')")
        Try
            Assert.True(inv.GetSalesStateName("A~", name, msg), msg)
            Assert.Equal("Xanadu", name)
            ' A state with no sales tax row makes the call return False, and the name is not
            ' checked.
            Assert.False(inv.GetSalesStateName("A^", name, msg), msg)

            Assert.True(inv.GetStatusCodeItems(ds, msg), msg)
            ' tblStatusCodes holds every status code, so this test's row is picked out by chrID
            ' with DataTable.Select.
            Assert.Equal("XA23 on hold", ds.Tables("tblStatusCodes").Select("chrID = '{'")(0)("chrDesc").ToString.Trim)
        Finally
            StandIn.Execute("DELETE FROM tblMstStatusCodes WHERE chrID = '{'")
            StandIn.Execute("DELETE FROM tblMstSalesTax WHERE chrSalesTaxID = 'XA23T1'")
        End Try
    End Sub

    ''' <summary>
    ''' InsertInventoryItem puts an item on driver XA3's truck, and GetTicketInventory lists it.
    ''' CheckInventoryItem counts tank inventory rows, which is why the Finally clears both
    ''' tblTankInventory and tblItemInventory.
    ''' </summary>
    <Fact>
    Public Sub AnItemPutOnTheTruckIsListedAndTheTankWagonItemIsCounted()
        ' count starts at -1, so a later 0 shows the method wrote the output.
        Dim inv As New RenroRia.clsInvoice, ds As New DataSet, msg As String = "", count As Integer = -1
        StandIn.Execute("INSERT INTO tblMstItemMaster1 (initm, indesc) VALUES ('XA23I1', 'Oil filter')")
        StandIn.Execute("INSERT INTO tblTankInventory (chrDriverID, item_no) VALUES ('XA3', 'XA23I2')")
        Try
            Assert.True(inv.InsertInventoryItem("XA3", "XA23I1", msg), msg)
            Assert.True(inv.GetTicketInventory("XA3", ds, msg), msg)
            Dim row As DataRow = ds.Tables("tblInventory").Rows(0)
            ' Only the inserted item is listed. The tank inventory row for XA23I2 does not appear
            ' in tblInventory.
            Assert.Equal(1, ds.Tables("tblInventory").Rows.Count)
            ' The description comes from the item master row, and the quantity of a newly added
            ' item is 0.
            Assert.Equal(("XA23I1", "Oil filter", 0D), (Trim(row("chrItemID")), Trim(row("chrItemDesc")), CDec(row("decQuantity"))))

            Assert.True(inv.CheckInventoryItem("XA3", "XA23I2", count, msg), msg)
            Assert.Equal(1, count)
            ' XA23I1 went into item inventory, not tank inventory, so its tank count is 0.
            Assert.True(inv.CheckInventoryItem("XA3", "XA23I1", count, msg), msg)
            Assert.Equal(0, count)
        Finally
            StandIn.Execute("DELETE FROM tblTankInventory WHERE chrDriverID = 'XA3'")
            StandIn.Execute("DELETE FROM tblItemInventory WHERE chrDriverID = 'XA3'")
            StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm = 'XA23I1'")
        End Try
    End Sub

    <Fact>
    Public Sub InsertItemCrossReferenceRecordsTheSubstituteSoldOnTheTicket()
        Dim msg As String = ""
        Try
            ' Arguments are sold item, substitute item, billing date and ticket ID.
            Assert.True(New RenroRia.clsInvoice().InsertItemCrossReference("XA23I1", "XA23I2", New Date(2025, 3, 4), "XA2300001", msg))
            ' CONCAT_WS and DATE read the three stored fields back as one string. DATE drops any
            ' time part of the billing date.
            Assert.Equal("XA23I1 XA23I2 2025-03-04", StandIn.Scalar("SELECT CONCAT_WS(' ', chrSoldItem, chrSubstituteItem, DATE(dtBillingDate)) FROM tblDrvItemCrossReference WHERE chrTicketID = 'XA2300001'"))
        Finally
            StandIn.Execute("DELETE FROM tblDrvItemCrossReference WHERE chrTicketID = 'XA2300001'")
        End Try
    End Sub

    <Fact>
    Public Sub AnItemsMeterProductCodeIsCountedOnceWritten()
        Dim inv As New RenroRia.clsInvoice, msg As String = "", count As Integer = -1
        Try
            ' Meter 2 has no product code for the item before the insert, so the count is 0. After
            ' InsertItemdetails it is 1.
            Assert.True(inv.CheckItemproductcode(2, "XA23I1", count, msg), msg)
            Assert.Equal(0, count)
            Assert.True(inv.InsertItemdetails(2, "XA23I1", "XA23P", msg), msg)
            Assert.True(inv.CheckItemproductcode(2, "XA23I1", count, msg), msg)
            Assert.Equal(1, count)
            ' The product code is read back directly to confirm it was stored under the same item
            ' and meter number.
            Assert.Equal("XA23P", StandIn.Scalar("SELECT Meter_Product_Code FROM tblMeterProductCode WHERE Inv_Item = 'XA23I1' AND meterno = 2"))
        Finally
            StandIn.Execute("DELETE FROM tblMeterProductCode WHERE Inv_Item = 'XA23I1'")
        End Try
    End Sub

    <Fact>
    Public Sub GetTicketCommentReturnsTheTicketsCommentOfThatType()
        Dim inv As New RenroRia.clsInvoice, ds As New DataSet, msg As String = "", comment As String = Nothing
        StandIn.Execute("INSERT INTO tblDrvTicketComments (ticket_no, chrCommentType, chrComment) VALUES ('XA2300001', 'INV', 'Gate code 42')")
        Try
            Assert.True(inv.GetTicketComment("INV", "XA2300001", comment, ds, msg), msg)
            Assert.Equal("Gate code 42", Trim(comment))
            ' A ticket with no comment of the requested type still returns True, and the comment
            ' is blank after Trim.
            Assert.True(inv.GetTicketComment("DEL", "XA2300001", comment, ds, msg), msg)
            Assert.Equal("", Trim(comment))
        Finally
            StandIn.Execute("DELETE FROM tblDrvTicketComments WHERE ticket_no = 'XA2300001'")
        End Try
    End Sub

    <Fact>
    Public Sub GetSpecialPetroItemIsTrueOnlyForAnItemTheSettingsName()
        ' The current setting is saved so the Finally can put it back.
        Dim saved As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'special_petro_item12'")
        Dim config As New RenroRia.clsConfiguration
        ' The class's own connection (SetDataComponents) points at the legacy ET2000; the caller hands
        ' it the truck's database.
        config.prptDataConnection = New SqlConnection(File.ReadAllText("/EnergyTrac/ETConnectionString.txt"))
        ' The command must use the connection set just above, since GetSpecialPetroItem runs
        ' through these two properties.
        config.prptDataCommand = New SqlCommand With {.Connection = config.prptDataConnection}
        StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = 'XA23I1' WHERE chrID = 'special_petro_item12'")
        Try
            ' Only the item named in special_petro_item12 gives True; any other item gives False.
            Assert.True(config.GetSpecialPetroItem("XA23I1"))
            Assert.False(config.GetSpecialPetroItem("XA23I2"))
        Finally
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'special_petro_item12'", saved)
            ' The connection was made by this test, so it is disposed here.
            config.prptDataConnection.Dispose()
        End Try
    End Sub
End Class
