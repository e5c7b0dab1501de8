Imports System.Windows.Forms

''' <summary>
''' The LCR register (meter type 2): RenroRia's LCP02 Declares reach the emulated register
''' (stubs/lcp, loaded into this process), which runs the deliveries and prints the tickets. The
''' truck, items and settings are MeterTests' (V01, V22A, V22B).
''' </summary>
Public Class LcrMeterTests
    Implements IClassFixture(Of StandIn)

    ''' <summary>
    ''' The LCR register: a new one of this test's own on node 1, where the code looks for register
    ''' 1, pumping fast.
    ''' </summary>
    Private Shared Sub StartRegister()
        Environment.SetEnvironmentVariable("LCP_STATE", Path.Combine(MeterTests.Work, "lcr600.state"))
        Environment.SetEnvironmentVariable("LCP_NODE", "1")
        Environment.SetEnvironmentVariable("LCP_FLOW", "1000")
        ' RenroRia's meter log goes to Windows' Program Files folder, which Mono finds under the current folder.
        Directory.CreateDirectory("C:/Program Files (x86)/braneTra/Energy Trac/Meterlogs")
    End Sub

    ''' <summary>
    ''' A step of the driver at the register: once its delivery has reached the preset (100 gallons,
    ''' 1000 tenths) and the screen has seen it run, the switch is turned to end the delivery.
    ''' </summary>
    Private Shared Function TurnToPrint() As Func(Of Boolean)
        Return Function()
                   Dim m = Application.OpenForms.OfType(Of Energy_Trac.InvoiceMeter)().FirstOrDefault(Function(f) f.Visible)
                   If m Is Nothing OrElse CType(MeterTests.Member(m, "lblMessage"), Control).Text <> "Delivery in Progress....." Then Return False
                   Return Val(RenroRia.clsMeterInterface.GetMeterGrossAmount(1)) >= 1000 AndAlso RenroRia.clsMeterInterface.LCP02IssueCommand(1, 2, 0) = 0
               End Function
    End Function

    ''' <summary>What the register's printer has printed.</summary>
    Private Shared Function RegisterPrinted() As String
        Dim printer As String = Path.Combine(MeterTests.Work, "lcr600.state.printer")
        Return If(File.Exists(printer), File.ReadAllText(printer), "")
    End Function

    <Fact>
    Public Sub LcrTransferOfTwoProductsRunsOneRegisterDeliveryEachAndPrintsTheTicketOnIt()
        MeterTests.Prepare(2, 1)
        StartRegister()
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {MeterTests.ClickMenu(menu, "btnWriteTransferTicket"), MeterTests.Preset("txtGasoline", 2, "100"), TurnToPrint(), MeterTests.Add(), MeterTests.Preset("txtGasoline", 2, "100"), TurnToPrint()}
                steps.AddRange(MeterTests.Save(menu))
                ' Each delivery: metered; the register keeps its product code and name (set only at a
                ' higher security level), which the screen reports; the presets confirmed.
                Dim delivery = {DialogResult.Yes, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.Yes}
                Dim texts = MeterTests.Drive(menu, delivery.Concat(delivery).Concat({DialogResult.Yes}).ToArray(), {"V01", "V02", "V22A", "V22B"}, steps.ToArray())
                Assert.Equal("LCR Set Field Command error (Product Code #1), rc= 35", texts(1))
                Assert.Equal("Is this information correct?", texts.Last())
            End Using
            Assert.Equal(100D, CDec(MeterTests.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22A'")))
            Assert.Equal(100D, CDec(MeterTests.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22B'")))
            Assert.Equal("V22A|100.00|100.00,V22B|100.00|200.00", CStr(MeterTests.Scalar("SELECT GROUP_CONCAT(CONCAT_WS('|', ItemID, EndGallons, TotalizerRegister) ORDER BY intMeterRecordID) FROM tblMeterRecord WHERE TicketNo = 'V22T00011' AND Type = 'TRN'")))
            ' The ticket went to the register's printer.
            Assert.Contains("INTER-COMPANY TRANSFER", RegisterPrinted())
        Finally
            MeterTests.Cleanup()
        End Try
    End Sub

End Class
