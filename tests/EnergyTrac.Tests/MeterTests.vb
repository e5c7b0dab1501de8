Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' The truck's meters: a metered transfer (Invoicing › Inter-Department Transfer) through
''' InvoiceMeter on the meter stand-in (stubs/meter) for each meter type, as the menu opens it. The
''' truck is V01, the destination V02, the items V22A (meter 1) and V22B (meter 2). The meter
''' settings (mtr_if_typ, mtr_if_num) are set in the program's configuration only, and put back.
''' </summary>
Public Class MeterTests
    Implements IClassFixture(Of StandIn)

    Friend Shared ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "V22meter")

    Friend Shared ReadOnly Property Config As RenroRia.clsConfiguration
        Get
            Return CType(GetType(Energy_Trac.Menu).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing), RenroRia.clsConfiguration)
        End Get
    End Property

    Friend Shared Sub Prepare(meterType As Integer, meters As Integer)
        Cleanup()
        StandIn.Execute("INSERT INTO tblMstItemMaster1 (initm, indesc) VALUES ('V22A', 'V22 Gasoline'), ('V22B', 'V22 Diesel')")
        StandIn.Execute("INSERT INTO tblMstLocation (bp_no, bpname) VALUES ('V01', 'V22 Truck'), ('V02', 'V22 Depot')")
        Config.DriverID = "V01"
        Config.TransferID = "V22T00010"
        Config.BillingDate = Date.Today
        Config.PrinterName = "V22PRN"
        Config.MeterType = meterType
        Config.NumberOfMeters = meters
        Config.GenericOptions = "N"
        Config.LowestFuelID = "V22A"
        Config.HighestFuelItem = "V22B"
        Config.MeterReconcilation = "N"
        Config.ShowShortCutKey = False
        Environment.SetEnvironmentVariable("SPOOL_ROOT", Path.Combine(Work, "spool"))
        If Directory.Exists(Work) Then Directory.Delete(Work, True)
        Directory.CreateDirectory(Work)
        ' The meter screens load their pictures from the program's folder, here the test host's.
        For Each picture In {"SLS.bmp", "midcom8000.bmp", "run.bmp", "stop.bmp", "print.bmp"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, picture), Path.Combine(Application.StartupPath, picture), True)
        Next
    End Sub

    Friend Shared Sub Cleanup()
        StandIn.Execute("DELETE FROM tblDrvTransfers WHERE ticket_no LIKE 'V22%'")
        StandIn.Execute("DELETE FROM tblMeterRecord WHERE TicketNo LIKE 'V22%'")
        StandIn.Execute("DELETE FROM tblTankInventory WHERE chrDriverID = 'V01'")
        StandIn.Execute("DELETE FROM tblTicketNumbers WHERE chrTicketID LIKE 'V22%'")
        StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = '0' WHERE chrID = 'last_tran' AND chrParamValue LIKE 'V22%'")
        StandIn.Execute("DELETE FROM tblMstItemMaster1 WHERE initm LIKE 'V22%'")
        StandIn.Execute("DELETE FROM tblMstLocation WHERE bp_no IN ('V01', 'V02')")
        ' The meter type and the other settings set in the program's configuration, put back.
        Config.LaptopConfiguration()
    End Sub

    ''' <summary>
    ''' Starts the meter stand-in of the type on a port of its own, where MSComm's COM1 opens. The
    ''' eCount's deliveries run slower: the screen presets both meters (some ten seconds) before it
    ''' first asks their status, and a delivery already ended by then is never seen starting.
    ''' </summary>
    Private Shared Function StartMeter(meterType As Integer) As Process
        Dim port As String = Path.Combine(Work, "ttyMeter")
        Dim p As Process = Process.Start(New ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "meter"),
            $"{port} {Path.Combine(Work, "meter.state")} -t {meterType} -r {If(meterType = 3, 5, 50)}") With {.UseShellExecute = False})
        For i As Integer = 1 To 50
            If File.Exists(port) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Environment.SetEnvironmentVariable("MSCOMM_COM1", port)
        Return p
    End Function

    Friend Shared Function Member(target As Object, name As String) As Object
        Return target.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(target)
    End Function

    ''' <summary>
    ''' Runs the menu form and answers what comes up as a user would: each project message box the
    ''' next answer (its text is kept), each lookup the next pick, otherwise the next step once it
    ''' returns True.
    ''' </summary>
    Friend Shared Function Drive(menu As Form, answers As DialogResult(), picks As String(), steps As Func(Of Boolean)()) As List(Of String)
        Dim texts As New List(Of String)
        Dim a As New Queue(Of DialogResult)(answers), p As New Queue(Of String)(picks), s As New Queue(Of Func(Of Boolean))(steps)
        Dim deadline As Date = Date.Now.AddSeconds(240)
        Using timer As New Timer With {.Interval = 100}, context As New ApplicationContext(menu)
            AddHandler timer.Tick,
                Sub()
                    timer.Stop()
                    Try
                        If Date.Now > deadline Then
                            ' Out of time: the forms close and the loop ends. Its quit goes to the foster
                            ' window, as Mono drops one sent to a menu already gone (after a DoEvents of
                            ' the program's had taken the menu's own).
                            context.MainForm = Nothing
                            Application.Exit()
                            Return
                        End If
                        For Each f As Form In Application.OpenForms
                            If Not f.Visible Then Continue For
                            If TypeOf f Is Energy_Trac.MessageBox Then
                                texts.Add(f.Controls("lblMessage").Text)
                                f.DialogResult = If(a.Count > 0, a.Dequeue(), DialogResult.OK)
                                Return
                            End If
                            If TypeOf f Is Energy_Trac.Lookup Then
                                Dim view As Object = Member(f, "grvLookup")
                                Dim pick As String = If(p.Count > 0, p.Dequeue(), "")
                                For r As Integer = 0 To view.RowCount - 1
                                    Dim row As DataRow = view.GetDataRow(r)
                                    If row.ItemArray.Any(Function(v) Not IsDBNull(v) AndAlso CStr(v).Trim = pick) Then
                                        view.FocusedRowHandle = r
                                        row("Select") = True
                                    End If
                                Next
                                Member(f, "btnSelect").PerformClick()
                                Return
                            End If
                        Next
                        If s.Count > 0 AndAlso s.Peek()() Then s.Dequeue()
                        If s.Count = 0 Then
                            ' The menu closes and the loop ends, its quit sent to the foster window as at the deadline.
                            context.MainForm = Nothing
                            menu.Close()
                            Application.Exit()
                        End If
                    Finally
                        timer.Start()
                    End Try
                End Sub
            timer.Start()
            Application.Run(context)
        End Using
        Return texts
    End Function

    ''' <summary>
    ''' A step that types the preset into the meter screen's box and presses Enter, once the screen
    ''' asks (ActionFlag) and the box has the cursor, as a user types: the screen shows the box and
    ''' runs a DoEvents of its own (still loading) before it puts the cursor there.
    ''' </summary>
    Friend Shared Function Preset(box As String, flag As Integer, value As String) As Func(Of Boolean)
        Return Function()
                   Dim m = Application.OpenForms.OfType(Of Energy_Trac.InvoiceMeter)().FirstOrDefault(Function(f) f.Visible)
                   If m Is Nothing OrElse Energy_Trac.InvoiceMeter.ActionFlag <> flag OrElse Visible() > 3 Then Return False
                   Dim text As Control = CType(Member(m, box), Control)
                   If Not text.Visible OrElse Not text.ContainsFocus Then Return False
                   text.Text = value
                   m.BeginInvoke(New MethodInvoker(Sub() m.GetType().GetMethod(box & "_KeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(m, {text, New KeyEventArgs(Keys.Enter)})))
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' The transfer screen on top once it shows the metered lines, as a user waits for them. The
    ''' meter screen closes before its dialog returns (its work may run on in a DoEvents of its
    ''' own), and the lines come to the ticket only after that.
    ''' </summary>
    Friend Shared Function Ticket(lines As Integer) As Energy_Trac.TransferTicketWrite
        Dim t = Application.OpenForms.OfType(Of Energy_Trac.TransferTicketWrite)().FirstOrDefault(Function(f) f.Visible)
        If t Is Nothing OrElse Visible() > 2 OrElse Member(t, "grvItemList").RowCount < lines Then Return Nothing
        Return t
    End Function

    ''' <summary>Steps that save the transfer once both products' lines are on it, then wait for the menu.</summary>
    Friend Shared Function Save(menu As Form) As Func(Of Boolean)()
        Return {Function()
                    Dim t = Ticket(2)
                    If t Is Nothing Then Return False
                    t.BeginInvoke(New MethodInvoker(Sub() Member(t, "btnSave").PerformClick()))
                    Return True
                End Function,
                Function() Visible() = 1}
    End Function

    ''' <summary>A step that adds a line on the transfer screen once the first line is on it.</summary>
    Friend Shared Function Add() As Func(Of Boolean)
        Return Function()
                   Dim t = Ticket(1)
                   If t Is Nothing Then Return False
                   ' The meter screen it opens reads GetMeterItems as db/95_meters.sql has it.
                   Dim reload As New StandIn()
                   t.BeginInvoke(New MethodInvoker(Sub() Member(t, "btnAdd").PerformClick()))
                   Return True
               End Function
    End Function

    Friend Shared Function Visible() As Integer
        Return Application.OpenForms.Cast(Of Form)().Count(Function(f) f.Visible)
    End Function

    ''' <summary>A step that clicks a menu button once the menu is on top (the procedures loaded again first, as other test runs on the shared database load theirs).</summary>
    Friend Shared Function ClickMenu(menu As Form, button As String) As Func(Of Boolean)
        Return Function()
                   If Not menu.Visible OrElse Visible() > 1 Then Return False
                   Dim reload As New StandIn()
                   menu.BeginInvoke(New MethodInvoker(Sub() CType(Member(menu, button), Button).PerformClick()))
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub SmartLinkTransferOfTwoProductsIsPresetDeliveredAndRecorded()
        Prepare(1, 2)
        Dim meter As Process = StartMeter(1)
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnWriteTransferTicket"), Preset("txtGasoline", 2, "100"), Preset("txtDistillate", 3, "100")}
                steps.AddRange(Save(menu))
                Dim texts = Drive(menu, {DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes}, {"V01", "V02", "V22A", "V22B"}, steps.ToArray())
                Assert.Equal({"Is this a metered delivery?", "Press  Enter or 'Y' if correct or an 'N' to re-do" & vbCrLf & "Is Information Correct?", "You may opt to cancel the metered delivery due to, for example, a meter malfunction. If you choose to cancel, you may still create a manual invoice or transfer.  " & vbCrLf & "Do you want to accept this metered delivery?", "Is this information correct?"}, texts)
            End Using
            ' Both registers ran to their preset: the transfer lines, and the meter row with the totalizers after it.
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22A'")))
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22B'")))
            Assert.Equal("V22A|100.00|100.00|V22B|100.00|100.00", CStr(StandIn.Scalar("SELECT CONCAT_WS('|', ItemID, EndGallons, TotalizerRegister, ItemID2, EndGallons2, TotalizerRegister2) FROM tblMeterRecord WHERE TicketNo = 'V22T00011' AND Type = 'TRN'")))
        Finally
            meter.Kill()
            meter.WaitForExit()
            Environment.SetEnvironmentVariable("MSCOMM_COM1", Nothing)
            Cleanup()
        End Try
    End Sub

    ''' <summary>Presets typed with two decimals are sent in hundredths as typed, not ten times over.</summary>
    <Fact>
    Public Sub SmartLinkPresetsWithTwoDecimalsDeliverTheTypedAmount()
        Prepare(1, 2)
        Dim meter As Process = StartMeter(1)
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnWriteTransferTicket"), Preset("txtGasoline", 2, "12.50"), Preset("txtDistillate", 3, "12.50")}
                steps.AddRange(Save(menu))
                Drive(menu, {DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes}, {"V01", "V02", "V22A", "V22B"}, steps.ToArray())
            End Using
            Assert.Equal(12.5D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22A'")))
            Assert.Equal(12.5D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22B'")))
        Finally
            meter.Kill()
            meter.WaitForExit()
            Environment.SetEnvironmentVariable("MSCOMM_COM1", Nothing)
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub ECountTransferOfTwoProductsIsPresetDeliveredAndRecorded()
        Prepare(3, 2)
        Dim meter As Process = StartMeter(3)
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnWriteTransferTicket"), Preset("txtGasoline", 2, "100"), Preset("txtDistillate", 3, "100")}
                steps.AddRange(Save(menu))
                Dim texts = Drive(menu, {DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes}, {"V01", "V02", "V22A", "V22B"}, steps.ToArray())
                Assert.Equal("Is this information correct?", texts.Last())
            End Using
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22A'")))
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22B'")))
            ' The readings from the status replies, the totalizers (hundredths) from the delivery records.
            Assert.Equal("V22A|100.00|100.00|V22B|100.00|100.00", CStr(StandIn.Scalar("SELECT CONCAT_WS('|', ItemID, EndGallons, TotalizerRegister, ItemID2, EndGallons2, TotalizerRegister2) FROM tblMeterRecord WHERE TicketNo = 'V22T00011' AND Type = 'TRN'")))
        Finally
            meter.Kill()
            meter.WaitForExit()
            Environment.SetEnvironmentVariable("MSCOMM_COM1", Nothing)
            Cleanup()
        End Try
    End Sub

    ''' <summary>
    ''' The eCount's six-byte status reply during a delivery (flowing), as MSComm hands it on (ANSI text): the volume's BCD
    ''' digits read into meter 1's reading, from the highest byte to the tenths, a leading zero
    ''' dropped, and a reading of 303000 gallons or more taken as none.
    ''' </summary>
    <Theory>
    <InlineData("BC01234560", "12345.6")>
    <InlineData("BC00009850", "98.5")>
    <InlineData("BC00000050", ".5")>
    <InlineData("BC30300000", "0.0")>
    Public Sub ECountStatusReplyReadsTheVolumeDigits(reply As String, reading As String)
        Dim bytes As Byte() = Enumerable.Range(0, 5).Select(Function(i) Convert.ToByte(reply.Substring(i * 2, 2), 16)).Concat({CByte(0)}).ToArray()
        Using screen As New Energy_Trac.InvoiceMeter
            Try
                RenroRia.clsMeterInterface.strReturnValue = Text.Encoding.GetEncoding(1252).GetString(bytes)
                RenroRia.clsMeterInterface.boolStatusRequest = True
                RenroRia.clsMeterInterface.boolMeter1Active = True
                Energy_Trac.InvoiceMeter.intMeterTypeEcount = 1
                GetType(Energy_Trac.InvoiceMeter).GetMethod("PollCommDevice", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(screen, {Member(screen, "MSComm1")})
                Assert.Equal(reading, RenroRia.clsMeterInterface.strMeterReading1)
            Finally
                RenroRia.clsMeterInterface.boolStatusRequest = False
                RenroRia.clsMeterInterface.boolMeter1Active = False
                Energy_Trac.InvoiceMeter.intMeterTypeEcount = 0
                RenroRia.clsMeterInterface.strReturnValue = ""
            End Try
        End Using
    End Sub

    ''' <summary>The eCount delivery record's totalizer (hundredths) goes on the ticket block at its scale, whatever its last digit.</summary>
    <Fact>
    Public Sub ECountTicketBlockReadsTheTotalizerInHundredths()
        Using screen As New Energy_Trac.InvoiceMeter
            Try
                RenroRia.clsMeterInterface.strMeterReading1 = "100"
                RenroRia.clsMeterInterface.strNetTotalizer1 = "01234567"
                Config.MeterTypeInvoiceOrTransfer = ""
                GetType(Energy_Trac.InvoiceMeter).GetMethod("ProcessECountMeterBlock", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(screen, Nothing)
                Assert.Equal("Totalizer Register 1: 12345.67", RenroRia.clsMeterInterface.MeterBlock(8))
            Finally
                RenroRia.clsMeterInterface.strMeterReading1 = ""
                RenroRia.clsMeterInterface.strNetTotalizer1 = ""
                RenroRia.clsMeterInterface.MeterBlock = Nothing
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MidCom8000TransferOfTwoProductsRunsOneMeterDeliveryEach()
        Prepare(4, 1)
        Dim meter As Process = StartMeter(4)
        Try
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                Dim steps As New List(Of Func(Of Boolean)) From {ClickMenu(menu, "btnWriteTransferTicket"), Preset("txtGasoline", 2, "100"), Add(), Preset("txtGasoline", 2, "100")}
                steps.AddRange(Save(menu))
                ' Each delivery: metered, the presets confirmed; the SmartLink's preset echo, which the
                ' 8000 does not give, is not re-entered.
                Dim delivery = {DialogResult.Yes, DialogResult.Yes, DialogResult.No}
                Dim texts = Drive(menu, delivery.Concat(delivery).Concat({DialogResult.Yes}).ToArray(), {"V01", "V02", "V22A", "V22B"}, steps.ToArray())
                Assert.Equal("Is this information correct?", texts.Last())
            End Using
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22A'")))
            Assert.Equal(100D, CDec(StandIn.Scalar("SELECT quantity FROM tblDrvTransfers WHERE ticket_no = 'V22T00011' AND item_no = 'V22B'")))
            ' Both through meter 1: its totalizer grew by each delivery.
            Assert.Equal("V22A|100.00|100.00,V22B|100.00|200.00", CStr(StandIn.Scalar("SELECT GROUP_CONCAT(CONCAT_WS('|', ItemID, EndGallons, TotalizerRegister) ORDER BY intMeterRecordID) FROM tblMeterRecord WHERE TicketNo = 'V22T00011' AND Type = 'TRN'")))
        Finally
            meter.Kill()
            meter.WaitForExit()
            Environment.SetEnvironmentVariable("MSCOMM_COM1", Nothing)
            Cleanup()
        End Try
    End Sub

    ''' <summary>
    ''' Sets the next billing day with the meter of the type holding totalizers of 12345.60 and 78.90
    ''' gallons: the screen reads them (in tenths) into the day's "BD" meter record.
    ''' </summary>
    <Theory>
    <InlineData(1)>
    <InlineData(3)>
    <InlineData(4)>
    Public Sub BillingDateReadsTheMeterTotalizersIntoTheBeginDayRecord(meterType As Integer)
        Prepare(meterType, 2)
        File.WriteAllText(Path.Combine(Work, "meter.state"), "1234560 7890 0 0")
        Dim meter As Process = StartMeter(meterType)
        BeginDayTests.KeepingSettings(
            Sub()
                With Config
                    .BillingDate = Date.Today.AddDays(-1) : .OdometerReading = "1000" : .BeginDay = "F" : .EndDay = "T" : .MeterReconcilation = "Y"
                End With
                Try
                    Dim screens As New Dictionary(Of Type, Action(Of Form)) From {
                        {GetType(Energy_Trac.BillingDateOdometer), Sub(f)
                                                                      BeginDayTests.Field(f, "txtNewOdometerReading").Text = "1500"
                                                                      BeginDayTests.ClickBar(f, "btnSave")
                                                                  End Sub}}
                    BeginDayTests.RunMenu("btnBillingDateOdometer", screens, "Yes")
                    Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblMeterRecord WHERE Type = 'BD' AND MeterNumber = @p0 AND TotalizerRegister = 12345.6 AND TotalizerRegister2 = 78.9 AND MeterRecordDate = CURDATE()", meterType)))
                Finally
                    StandIn.Execute("DELETE FROM tblMeterRecord WHERE Type = 'BD' AND TotalizerRegister = 12345.6")
                    meter.Kill()
                    meter.WaitForExit()
                    Environment.SetEnvironmentVariable("MSCOMM_COM1", Nothing)
                    Cleanup()
                End Try
            End Sub)
    End Sub

    ''' <summary>
    ''' Exiting the main menu with SmartLink meters, the driver closing them: the "O" sent switches
    ''' the SmartLink off (the stand-in keeps its totalizers and ends).
    ''' </summary>
    <Fact>
    Public Sub ExitingTheMainMenuSwitchesTheSmartLinkOff()
        Prepare(1, 2)
        Dim meter As Process = StartMeter(1)
        Try
            Using menu As New Energy_Trac.Menu
                ' Once the menu has started (its Shown, which runs DoEvents, has returned), as a user waits for it.
                Dim started As Boolean = False
                AddHandler menu.Shown, Sub() started = True
                Dim exitClicked As Func(Of Boolean) =
                    Function()
                        If Not started OrElse Visible() > 1 Then Return False
                        menu.BeginInvoke(New MethodInvoker(Sub() GetType(Energy_Trac.Menu).GetMethod("btnExit_ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, {Nothing, Nothing})))
                        Return True
                    End Function
                ' A warning of empty primary tables may come first; the exit then ends the menu's loop.
                Dim texts = Drive(menu, {DialogResult.Yes, DialogResult.Yes, DialogResult.Yes}, {}, {exitClicked, Function() False})
                Assert.StartsWith("You have MID:COM meters and should close", texts.Last())
            End Using
            Assert.True(meter.WaitForExit(5000))
            Assert.False(File.Exists(Path.Combine(Work, "ttyMeter")))
        Finally
            If Not meter.HasExited Then meter.Kill()
            meter.WaitForExit()
            Environment.SetEnvironmentVariable("MSCOMM_COM1", Nothing)
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub WithNoSmartLinkAtThePortTheMeterScreenSaysSoAndReturnsToTheTicket()
        Prepare(1, 2)
        Environment.SetEnvironmentVariable("MSCOMM_COM1", Path.Combine(Work, "nothing"))
        Try
            Dim said As String = ""
            Using menu As New Energy_Trac.MenuInterDepartmentTransfer
                ' Once the screen has given up on the SmartLink, Enter takes the Return choice.
                Dim gaveUp As Func(Of Boolean) =
                    Function()
                        Dim m = Application.OpenForms.OfType(Of Energy_Trac.InvoiceMeter)().FirstOrDefault(Function(f) f.Visible)
                        If m Is Nothing OrElse Energy_Trac.InvoiceMeter.ActionFlag <> 1 Then Return False
                        said = CType(Member(m, "lblGasoline"), Control).Text
                        m.BeginInvoke(New MethodInvoker(Sub() m.GetType().GetMethod("txtGasoline_KeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(m, {Member(m, "txtGasoline"), New KeyEventArgs(Keys.Enter)})))
                        Return True
                    End Function
                Dim close As Func(Of Boolean) =
                    Function()
                        Dim t = Application.OpenForms.OfType(Of Energy_Trac.TransferTicketWrite)().FirstOrDefault(Function(f) f.Visible)
                        If t Is Nothing OrElse Visible() > 2 Then Return False
                        t.Close()
                        Return True
                    End Function
                Dim texts = Drive(menu, {DialogResult.Yes, DialogResult.OK, DialogResult.Yes}, {"V01", "V02"}, {ClickMenu(menu, "btnWriteTransferTicket"), gaveUp, close, Function() Visible() = 1})
                Assert.Equal("Is this a metered delivery?", texts(0))
                Assert.StartsWith("Open Port ", texts(1))
            End Using
            Assert.StartsWith("Cannot get a response from the Smartlink...", said)
        Finally
            Environment.SetEnvironmentVariable("MSCOMM_COM1", Nothing)
            Cleanup()
        End Try
    End Sub
End Class
