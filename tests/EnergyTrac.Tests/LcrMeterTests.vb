Imports System.Windows.Forms

''' <summary>
''' The LCR register (meter type 2): RenroRia's LCP02 Declares reach the emulated register
''' (stubs/lcp, loaded into this process), which runs the deliveries and prints the tickets. The
''' truck, items and settings are MeterTests' (V01, V22A, V22B).
''' </summary>
Public Class LcrMeterTests
    Implements IClassFixture(Of StandIn)

    ''' <summary>The state file of the register this test runs on, where its printer's file is named.</summary>
    Private Shared State As String

    ''' <summary>
    ''' The LCR register: a new one of this test's own on node 1, where the code looks for register
    ''' 1, pumping fast. The stand-in keeps a register while its state file's name stays the same,
    ''' so each test names a new one.
    ''' </summary>
    Private Shared Sub StartRegister()
        State = Path.Combine(MeterTests.Work, "lcr600-" & Date.Now.Ticks & ".state")
        Environment.SetEnvironmentVariable("LCP_STATE", State)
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
        Dim printer As String = State & ".printer"
        Return If(File.Exists(printer), File.ReadAllText(printer), "")
    End Function

    <Fact>
    Public Sub LcrTransferOfTwoProductsRunsOneRegisterDeliveryEachAndPrintsTheTicketOnIt()
        MeterTests.Prepare(2, 1)
        StartRegister()
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {MeterTests.ClickMenu(menu, "btnWriteTransferTicket"), MeterTests.Preset("txtGasoline", 2, "100"), TurnToPrint(), MeterTests.Add(), MeterTests.Preset("txtGasoline", 2, "100"), TurnToPrint()}
                ' The menu is closed once the transfer screen's dialog has returned (the menu disposes
                ' it), not only closed: the LCR print holds the screen past a tick of the steps, which
                ' then comes while the dialog's loop ends, and the menu closed there leaves
                ' Application.Run running.
                Dim transfer As Form = Nothing
                steps.Add(Function()
                              transfer = Application.OpenForms.OfType(Of Energy_Trac.TransferTicketWrite)().FirstOrDefault()
                              Return transfer IsNot Nothing
                          End Function)
                steps.AddRange(MeterTests.Save(menu))
                steps.Add(Function() transfer.IsDisposed)
                ' Each delivery: metered; the register keeps its product code and name (set only at a
                ' higher security level), which the screen reports; the presets confirmed.
                Dim delivery = {DialogResult.Yes, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.Yes}
                Dim texts = MeterTests.Drive(menu, delivery.Concat(delivery).Concat({DialogResult.Yes}).ToArray(), {"V01", "V02", "V22A", "V22B"}, steps.ToArray())
                Assert.Equal("LCR Set Field Command error (Product Code #1), rc= 35", texts(1))
                Assert.Equal("Is this information correct?", texts.Last())
            End Using
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22A'")))
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22B'")))
            Assert.Equal("V22A|100.00|100.00,V22B|100.00|200.00", CStr(StandIn.Scalar("SELECT GROUP_CONCAT(CONCAT_WS('|', ItemID, EndGallons, TotalizerRegister) ORDER BY intMeterRecordID) FROM tblMeterRecord WHERE TicketNo = 'V22T00011' AND Type = 'TRN'")))
            ' The ticket went to the register's printer.
            Assert.Contains("INTER-COMPANY TRANSFER", RegisterPrinted())
        Finally
            MeterTests.Cleanup()
        End Try
    End Sub

    ''' <summary>
    ''' Stop pressed once the delivery has reached its preset: the register refuses it (nothing flows),
    ''' which the screen tells the driver instead of STOPPED; the delivery, still open, is then ended at
    ''' the switch and recorded.
    ''' </summary>
    <Fact>
    Public Sub AStopTheRegisterRefusesIsShownAsFailed()
        MeterTests.Prepare(2, 1)
        StartRegister()
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim pressStop As Func(Of Boolean) =
                    Function()
                        Dim m = Application.OpenForms.OfType(Of Energy_Trac.InvoiceMeter)().FirstOrDefault(Function(f) f.Visible)
                        If m Is Nothing OrElse CType(MeterTests.Member(m, "lblMessage"), Control).Text <> "Delivery in Progress....." OrElse Val(RenroRia.clsMeterInterface.GetMeterGrossAmount(1)) < 1000 Then Return False
                        m.BeginInvoke(New MethodInvoker(Sub() CType(MeterTests.Member(m, "btnCommand3"), Button).PerformClick()))
                        Return True
                    End Function
                ' The switch turned to print, unless the screen has already closed.
                Dim turn As Func(Of Boolean) = TurnToPrint()
                Dim turnIfOpen As Func(Of Boolean) = Function() Not Application.OpenForms.OfType(Of Energy_Trac.InvoiceMeter)().Any(Function(f) f.Visible) OrElse turn()
                ' Back on the ticket (an aborted delivery leaves it asking an item, the last pick): the
                ' delivery's meter record, then the ticket closed unsaved (once a recorded delivery's line
                ' is on it).
                Dim recorded As Object = Nothing
                Dim close As Func(Of Boolean) =
                    Function()
                        Dim t = MeterTests.Ticket(0)
                        If t Is Nothing Then Return False
                        recorded = StandIn.Scalar("SELECT CONCAT_WS('|', ItemID, EndGallons) FROM tblMeterRecord WHERE TicketNo = 'V22T00011' AND Type = 'TRN'")
                        If recorded IsNot Nothing AndAlso MeterTests.Ticket(1) Is Nothing Then Return False
                        t.Close()
                        Return True
                    End Function
                Dim texts = MeterTests.Drive(menu, {DialogResult.Yes, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.Yes}, {"V01", "V02", "V22A", "V22A"},
                                             {MeterTests.ClickMenu(menu, "btnWriteTransferTicket"), MeterTests.Preset("txtGasoline", 2, "100"), pressStop, turnIfOpen, close, Function() MeterTests.Visible() = 1})
                Assert.Contains("LCR Issue Command error, rc= 120 The stop command has failed.", texts)
                Assert.Equal("V22A|100.00", CStr(recorded))
            End Using
        Finally
            MeterTests.Cleanup()
        End Try
    End Sub

    ''' <summary>
    ''' A delivery at the register itself (its preset in tenths, run and end), as the day before
    ''' left its totalizer.
    ''' </summary>
    Private Shared Sub DeliverAtTheRegister(tenths As Integer)
        Dim count As Byte, devices(10) As Byte, status As Byte
        Assert.Equal(0, CInt(RenroRia.clsMeterInterface.LCP02Open(1, 2, count, devices(0))))
        Dim preset As Byte() = BitConverter.GetBytes(tenths)
        Assert.Equal(0, CInt(RenroRia.clsMeterInterface.LCP02SetField(1, 5, preset(0), status, 0)))
        Assert.Equal(0, CInt(RenroRia.clsMeterInterface.LCP02IssueCommand(1, 0, 0)))
        Do Until Val(RenroRia.clsMeterInterface.GetMeterGrossAmount(1)) >= tenths
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal(0, CInt(RenroRia.clsMeterInterface.LCP02IssueCommand(1, 2, 0)))
        RenroRia.clsMeterInterface.LCP02Close()
    End Sub

    ''' <summary>
    ''' Sets the next billing day with the LCR register (node 1) holding a totalizer of 1234.5
    ''' gallons and no register on node 2: the screen reads them into the day's "BD" meter record.
    ''' </summary>
    <Fact>
    Public Sub BillingDateReadsTheLcrTotalizersIntoTheBeginDayRecord()
        MeterTests.Prepare(2, 2)
        StartRegister()
        DeliverAtTheRegister(12345)
        BeginDayTests.KeepingSettings(
            Sub()
                With MeterTests.Config
                    .BillingDate = Date.Today.AddDays(-1) : .OdometerReading = "1000" : .BeginDay = "F" : .EndDay = "T" : .MeterReconcilation = "Y"
                End With
                Try
                    Dim screens As New Dictionary(Of Type, Action(Of Form)) From {
                        {GetType(Energy_Trac.BillingDateOdometer), Sub(f)
                                                                      BeginDayTests.Field(f, "txtNewOdometerReading").Text = "1500"
                                                                      BeginDayTests.ClickBar(f, "btnSave")
                                                                  End Sub}}
                    BeginDayTests.RunMenu("btnBillingDateOdometer", screens, "Yes")
                    Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblMeterRecord WHERE Type = 'BD' AND MeterNumber = 2 AND TotalizerRegister = 1234.5 AND TotalizerRegister2 = 0 AND MeterRecordDate = CURDATE()")))
                Finally
                    StandIn.Execute("DELETE FROM tblMeterRecord WHERE Type = 'BD' AND TotalizerRegister = 1234.5")
                    MeterTests.Cleanup()
                End Try
            End Sub)
    End Sub

    ''' <summary>
    ''' Invoicing › Inter-Department Transfer › 2 Re-print with the LCR: the transfer ticket filed in
    ''' Transfers\ (as the save files it, marked as a re-print) is chosen and goes to the register's
    ''' printer, not to the printer named in the settings.
    ''' </summary>
    <Fact>
    Public Sub AFiledTransferTicketIsReprintedOnTheRegistersPrinter()
        MeterTests.Prepare(2, 1)
        StartRegister()
        Dim filed As String = Path.Combine(Application.StartupPath, "Transfers", "V22T00011_V01 - Transfer " & Date.Today.ToString("M~d~yyyy") & ".prn")
        Directory.CreateDirectory(Path.GetDirectoryName(filed))
        File.WriteAllText(filed, "*****RE-PRINT*****" & vbCrLf & "INTER-COMPANY TRANSFER" & vbCrLf & "Ticket #: V22T00011" & vbCrLf & "  V22A            V22 Gasoline                           100.00  V01   V02" & vbCrLf & Chr(12) & vbCrLf & Chr(&H1A))
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim screen As Form = Nothing
                Dim closeWhenDone As Func(Of Boolean) =
                    Function()
                        screen = Application.OpenForms.OfType(Of Energy_Trac.InvoiceVoid)().FirstOrDefault(Function(f) f.Visible)
                        If screen Is Nothing OrElse MeterTests.Visible() > 2 OrElse Not CType(MeterTests.Member(screen, "lblVoidMessage"), Control).Text.Contains("Transfer Ticket reprint complete") Then Return False
                        screen.BeginInvoke(New MethodInvoker(Sub() MeterTests.Member(screen, "btnClose").PerformClick()))
                        Return True
                    End Function
                Dim texts = MeterTests.Drive(menu, {}, {"V22T00011"}, {MeterTests.ClickMenu(menu, "btnReprintTransferTicket"), closeWhenDone, Function() MeterTests.Visible() = 1 AndAlso screen.IsDisposed})
                Assert.Empty(texts)
            End Using
            Dim printed As String = RegisterPrinted()
            Assert.Contains("*****RE-PRINT*****" & vbCrLf & "INTER-COMPANY TRANSFER" & vbCrLf & "Ticket #: V22T00011" & vbCrLf, printed)
            Assert.DoesNotContain(ChrW(&H1A).ToString(), printed)
            Assert.False(Directory.Exists(Path.Combine(MeterTests.Work, "spool")))
        Finally
            File.Delete(filed)
            MeterTests.Cleanup()
        End Try
    End Sub
End Class
