''' <summary>
''' RenroRia's data access over the SQL Server stand-in and ET2000TS: settings, output parameters
''' and the failure path.
''' </summary>
Public Class RenroRiaDatabaseTests
    Implements IClassFixture(Of StandIn)

    <Fact>
    Public Sub LaptopConfigurationLoadsTheSettingsFromET2000TS()
        Dim config As New RenroRia.clsConfiguration
        ' The current settings are loaded first, so the billing date can be put back in Finally.
        config.LaptopConfiguration()
        Dim saved As Date = config.BillingDate
        Try
            config.UpdateBillingDate("2025-03-04")
            ' Reloading shows that UpdateBillingDate stored the date, rather than only setting it
            ' on the object.
            config.LaptopConfiguration()
            Assert.Equal(New Date(2025, 3, 4), config.BillingDate)
            Assert.Equal(RenroRia.eSytemType.LT, config.SystemType)
            Assert.Equal(3, config.NoOfDecimal)
        Finally
            ' The saved date goes back as a short-date string in the current culture.
            config.UpdateBillingDate(saved.ToShortDateString)
        End Try
    End Sub

    <Fact>
    Public Sub CheckPrimaryTablesReturnsItsSixCountsThroughOutputParameters()
        Dim tables = {"tblMstCustomer", "tblMstSalesTax", "tblMstTerms", "tblMstItemMaster1", "tblMstLocation", "tblMstFuelTax"}
        ' keys(k) is the key column of tables(k), and the order of both arrays follows the order
        ' of CheckPrimaryTables' arguments.
        Dim keys = {"cust_id", "chrSalesTaxID", "chrTermsCode", "initm", "bp_no", "chrFuelTaxID"}
        Dim transfer As New RenroRia.clsFileTransfer
        ' before(5) declares six elements, indexed 0 to 5.
        Dim before(5), after(5) As Integer, msg As String = ""
        Assert.True(transfer.CheckPrimaryTables(before(0), before(1), before(2), before(3), before(4), before(5), msg))
        Try
            ' Table k gets k + 1 new rows, so each count can only have come from its own table.
            For k As Integer = 0 To 5
                ' For example, k = 0 adds one customer and k = 5 adds six fuel-tax rows, so a
                ' count passed back through the wrong argument would show up as an error.
                For n As Integer = 1 To k + 1
                    ' The keys are "~1", "~2" and so on, so cleanup can find them with LIKE.
                    StandIn.Execute("INSERT INTO " & tables(k) & " (" & keys(k) & ") VALUES (@p0)", "~" & n)
                Next
            Next
            Assert.True(transfer.CheckPrimaryTables(after(0), after(1), after(2), after(3), after(4), after(5), msg))
            For k As Integer = 0 To 5
                Assert.Equal(before(k) + k + 1, after(k))
            Next
        Finally
            For k As Integer = 0 To 5
                ' The pattern removes every key that starts with "~", including any left behind by
                ' an earlier run.
                StandIn.Execute("DELETE FROM " & tables(k) & " WHERE " & keys(k) & " LIKE @p0", "~%")
            Next
        End Try
    End Sub

    <Fact>
    Public Sub CheckInspectionIsDoneOnlyForTheDriverAndBillingDateRecorded()
        Dim config As New RenroRia.clsConfiguration With {.DriverID = "~1", .BillingDate = New Date(2025, 3, 4)}
        ' The inspection is recorded at 6:30 on the billing date; a Y result means the time of day
        ' does not stop the match.
        StandIn.Execute("INSERT INTO tblVehicleInspection (dtBillingDate, chrLocNo) VALUES (@p0, @p1)", New Date(2025, 3, 4, 6, 30, 0), "~1")
        Try
            config.CheckInspection()
            Assert.Equal("Y", config.InspectionDone)
            ' The next day has no inspection, so the flag becomes N.
            config.BillingDate = New Date(2025, 3, 5)
            config.CheckInspection()
            Assert.Equal("N", config.InspectionDone)
            ' Same day but a different driver: N again.
            config.DriverID = "~2"
            config.BillingDate = New Date(2025, 3, 4)
            config.CheckInspection()
            Assert.Equal("N", config.InspectionDone)
        Finally
            StandIn.Execute("DELETE FROM tblVehicleInspection WHERE chrLocNo = @p0", "~1")
        End Try
    End Sub

    <Fact>
    Public Sub BackupfileWritesTheDatabaseIntoTheFolderUnderTheConfiguredName()
        Dim config As New RenroRia.clsConfiguration
        config.LaptopConfiguration()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim msg As String = ""
        Assert.True(config.Backupfile(folder, msg))
        ' The backup file is named DatabaseName and must contain the CREATE TABLE statement for
        ' tblMstConfig.
        Assert.Contains("CREATE TABLE `tblMstConfig`", File.ReadAllText(Path.Combine(folder, config.DatabaseName)))
        ' The folder is deleted only when both asserts pass.
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub AFailingCallReturnsFalseWithTheMessageAndWritesTheLog()
        Dim config As New RenroRia.clsConfiguration
        ' The log lies in ETLogs beside the RenroRia assembly, and its name carries today's short
        ' date with each slash made "_".
        Dim log As String = Path.Combine(Path.GetDirectoryName(GetType(RenroRia.clsDAL).Assembly.Location), "ETLogs", "ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log")
        Dim msg As String = ""
        ' The procedure cannot keep a negative number of recent customers.
        Assert.False(config.UpdateRecentCustomers(-1, msg))
        ' The caller gets this fixed text, while the database's own error goes only to the log.
        Assert.Equal("An error has occurred inserting the substitute inventory item cross reference value.", msg)
        Dim text As String = File.ReadAllText(log)
        Assert.Contains("A TOP N or FETCH rows count value may not be negative.", text)
        ' The text is cut off just after the last occurrence of msg, so the latest logged entry
        ' must end with this class's tag followed by that message.
        Assert.EndsWith("ClsConfiguration: Error Message:" & msg, text.Substring(0, text.LastIndexOf(msg) + msg.Length))
    End Sub
End Class
