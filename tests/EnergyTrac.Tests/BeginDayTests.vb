Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Begin Day: the menu and the screens it opens, over ET2000TS. The settings a test changes (in
''' tblMstConfig and in the program's configuration) are put back afterwards.
''' </summary>
Public Class BeginDayTests
    Implements IClassFixture(Of StandIn)

    ''' <summary>The billing date of the checklist tests, one no other area uses (the checklists are one a day).</summary>
    Friend Shared ReadOnly Day17 As New Date(2017, 1, 17)

    ''' <summary>
    ''' Setting keys that KeepingSettings snapshots before a test and writes back afterwards. A key
    ''' a test changes through SetSettings must appear here, or its new value stays in tblMstConfig
    ''' for every later test.
    ''' </summary>
    Private Shared ReadOnly Keys() As String = {"bill_date", "odometer_reading", "begin_day", "end_day", "loc_no", "e_sign_vip", "Printer Name", "truckID", "lp_item1", "e_sign_lp_piping_Check", "e_sign_daily_month_check", "DevXpress Reports"}

    ''' <summary>The program's configuration (its module Startup is not public).</summary>
    Friend Shared ReadOnly Property objConfiguration As RenroRia.clsConfiguration
        Get
            ' Startup is reached by name through the assembly of Energy_Trac.Menu.
            ' GetValue(Nothing) reads a shared field, so every caller gets the program's one live
            ' configuration object rather than a copy.
            Return CType(GetType(Energy_Trac.Menu).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing), RenroRia.clsConfiguration)
        End Get
    End Property

    ''' <summary>
    ''' Opens the begin-day menu as the main menu does, presses the named button, acts once on each
    ''' screen of a type given as it shows, and answers the project's message boxes in order
    ''' ("Yes", "OK", or "OK:text" to type a value first; Cancel once they run out). Returns the
    ''' messages shown.
    ''' </summary>
    Friend Shared Function RunMenu(button As String, screens As Dictionary(Of Type, Action(Of Form)), ParamArray answers() As String) As List(Of String)
        ' texts collects each message box text in the order shown; its count also picks the next
        ' answer. seen holds every form already acted on, so a form still open on a later tick is
        ' not answered or driven twice.
        Dim texts As New List(Of String), seen As New HashSet(Of Form)
        ' This Timer is the Windows Forms kind, so Tick runs on the UI thread and keeps firing
        ' inside the modal loops the screens open. Polling every 100 ms is how the test reaches
        ' dialogs that block the code that opened them.
        Using menu As New Energy_Trac.MenuBeginDay, watch As New Timer With {.Interval = 100}
            AddHandler watch.Tick,
                Sub()
                    ' Only the screen on top acts (a screen waits while the dialog it opened is up).
                    Dim top As Form = Nothing
                    ' The last visible form listed is taken as the top one. A screen hidden behind
                    ' its own dialog is therefore skipped until that dialog closes.
                    For Each open As Form In Application.OpenForms
                        If open.Visible Then top = open
                    Next
                    ' This runs at most once per tick, over the top form only. An empty array when
                    ' nothing is visible lets the tick do nothing.
                    For Each f As Form In If(top Is Nothing, New Form() {}, New Form() {top})
                        If seen.Contains(f) Then Continue For
                        If TypeOf f Is Energy_Trac.MessageBox Then
                            seen.Add(f)
                            ' The text is read before answering, so texts keeps every message even
                            ' when the answer is Cancel.
                            texts.Add(f.Controls("lblMessage").Text)
                            ' The message just added picks the answer at index texts.Count - 1:
                            ' the first message takes answers(0). Past the end, "Cancel" is used.
                            ' Split with a limit of 2 turns "OK:17345" into "OK" and "17345" and
                            ' keeps any later colons in the typed value.
                            Dim answer() As String = If(texts.Count <= answers.Length, answers(texts.Count - 1), "Cancel").Split(New Char() {":"c}, 2)
                            ' The typed value goes into the box's input field before DialogResult
                            ' is set. Setting DialogResult closes the modal box, so the value must
                            ' already be in place.
                            If answer.Length > 1 Then f.Controls("txtInput").Text = answer(1)
                            ' The answer must be a DialogResult member name such as Yes, No, OK or
                            ' Cancel. Any other word makes Enum.Parse throw inside the tick.
                            f.DialogResult = CType([Enum].Parse(GetType(DialogResult), answer(0)), DialogResult)
                            Exit For
                        ElseIf screens IsNot Nothing AndAlso screens.ContainsKey(f.GetType()) Then
                            seen.Add(f)
                            Dim screen As Form = f
                            ' The screen's action is queued with BeginInvoke rather than run here.
                            ' The tick can then return before the action's Save or Close opens
                            ' further modal dialogs, so the timer keeps servicing those dialogs.
                            f.BeginInvoke(New MethodInvoker(Sub() screens(screen.GetType())(screen)))
                            Exit For
                        End If
                    Next
                End Sub
            ' The button is pressed from a queued call after Shown, once the menu is up and the
            ' message loop is running. Without this, screens opened by the button would have no
            ' loop for the timer to run in.
            AddHandler menu.Shown, Sub() menu.BeginInvoke(New MethodInvoker(Sub()
                                                                                 ' The search covers nested controls and takes the
                                                                                 ' first match. An unknown button name throws
                                                                                 ' IndexOutOfRangeException.
                                                                                 DirectCast(menu.Controls.Find(button, True)(0), DevExpress.XtraEditors.SimpleButton).PerformClick()
                                                                                 ' PerformClick returns only after the screen it
                                                                                 ' opened has closed. Closing the menu then ends
                                                                                 ' Application.Run, which returns control to the
                                                                                 ' test.
                                                                                 menu.Close()
                                                                             End Sub))
            watch.Start()
            ' Application.Run blocks until the menu closes. The Using block then disposes both the
            ' menu and the timer, so no Tick outlives the call.
            Application.Run(menu)
        End Using
        ' The caller gets every message shown, including those past the scripted answers that were
        ' cancelled.
        Return texts
    End Function

    ''' <summary>Clicks a toolbar button of a screen as the user does.</summary>
    Friend Shared Sub ClickBar(screen As Form, name As String)
        ' The bar item is read as an instance property found by name, public or not. An unknown
        ' name makes GetProperty return Nothing and the cast fails with NullReferenceException.
        DirectCast(screen.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(screen), DevExpress.XtraBars.BarItem).PerformClick()
    End Sub

    ''' <summary>
    ''' Returns the first control with the given name anywhere in the screen's control tree. When
    ''' none exists, Find returns an empty array and indexing it throws.
    ''' </summary>
    Friend Shared Function Field(screen As Form, name As String) As Control
        Return screen.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Runs the test with the day's settings put back afterwards, in the table and in memory.</summary>
    Friend Shared Sub KeepingSettings(test As Action)
        ' There is one saved value per key, kept in the same order as Keys so the restore loop can
        ' pair them by index.
        Dim saved(Keys.Length - 1) As Object
        For k As Integer = 0 To Keys.Length - 1
            ' The raw value is stored untrimmed, so the restore writes back exactly what was
            ' there.
            saved(k) = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = @p0", Keys(k))
        Next
        Try
            test()
        Finally
            ' This runs even when the test fails an assertion, so later tests start from the same
            ' tblMstConfig values.
            For k As Integer = 0 To Keys.Length - 1
                StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p1 WHERE chrID = @p0", Keys(k), saved(k))
            Next
            ' The in-memory configuration is reloaded after the table is restored. Values a test
            ' assigned directly on objConfiguration are therefore replaced as well.
            objConfiguration.LaptopConfiguration()
        End Try
    End Sub

    <Fact>
    Public Sub BillingDateOdometerSavesTheNewDayAndTheTypedTotalizersAsTheBeginDayMeterRecord()
        KeepingSettings(
            Sub()
                With objConfiguration
                    ' The day is set up as closed: billing date yesterday, begin_day F and end_day
                    ' T. This is the state in which the screen should open a new day.
                    .BillingDate = Date.Today.AddDays(-1) : .OdometerReading = "1000" : .BeginDay = "F" : .EndDay = "T"
                    ' Meter reconciliation on with two meters is why two totalizer prompts follow
                    ' the confirmation. That makes three messages: "Yes", then the values 17345
                    ' and 234567.
                    .MeterReconcilation = "Y" : .MeterType = 0 : .NumberOfMeters = 2
                End With
                Try
                    Dim screens As New Dictionary(Of Type, Action(Of Form)) From {
                        {GetType(Energy_Trac.BillingDateOdometer), Sub(f)
                                                                      Field(f, "txtNewOdometerReading").Text = "1500"
                                                                      ClickBar(f, "btnSave")
                                                                  End Sub}}
                    ' Answers are consumed in order. "Yes" confirms, and each "OK:n" types n into
                    ' a prompt's input box before pressing OK.
                    Dim texts = RunMenu("btnBillingDateOdometer", screens, "Yes", "OK:17345", "OK:234567")

                    Assert.Equal(3, texts.Count)
                    Assert.Equal("1500", StandIn.Scalar("SELECT TRIM(chrParamValue) FROM tblMstConfig WHERE chrID = 'odometer_reading'"))
                    ' The new billing date is today, one day after the yesterday set above.
                    ' begin_day turns T and end_day turns F, which the next asserts check.
                    Assert.Equal(Date.Today, CDate(StandIn.Scalar("SELECT TRIM(chrParamValue) FROM tblMstConfig WHERE chrID = 'bill_date'")))
                    Assert.Equal("T", StandIn.Scalar("SELECT TRIM(chrParamValue) FROM tblMstConfig WHERE chrID = 'begin_day'"))
                    Assert.Equal("F", StandIn.Scalar("SELECT TRIM(chrParamValue) FROM tblMstConfig WHERE chrID = 'end_day'"))
                    ' The single BD record must carry both typed totalizers, in the order their
                    ' prompts were answered, dated today.
                    Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblMeterRecord WHERE Type = 'BD' AND TotalizerRegister = 17345 AND TotalizerRegister2 = 234567 AND MeterRecordDate = CURDATE()")))
                Finally
                    ' Cleanup matches on the totalizer typed in this test, so only its own record
                    ' is deleted.
                    StandIn.Execute("DELETE FROM tblMeterRecord WHERE Type = 'BD' AND TotalizerRegister = 17345")
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub AClosedDayRefusesTheLastBillingDateAgainAndKeepsTheChecklistsClosed()
        KeepingSettings(
            Sub()
                ' The table and the in-memory configuration both hold today as the billing date.
                ' Entering today again must then be refused as a repeat.
                SetSettings("bill_date", Date.Today.ToString("MM/dd/yyyy"), "begin_day", "F", "end_day", "T")
                With objConfiguration
                    .BillingDate = Date.Today : .OdometerReading = "1000" : .BeginDay = "F" : .EndDay = "T" : .MeterReconcilation = "N"
                End With
                Dim screens As New Dictionary(Of Type, Action(Of Form)) From {
                    {GetType(Energy_Trac.BillingDateOdometer), Sub(f)
                                                                  ' The same date as the last billing date is entered,
                                                                  ' which the save is expected to reject.
                                                                  Field(f, "dtmNewBillingDate").Text = Date.Today.ToShortDateString()
                                                                  ClickBar(f, "btnSave")
                                                                  ' After the refusal the screen stays open, so the
                                                                  ' action closes it to let PerformClick, and with it
                                                                  ' RunMenu, return.
                                                                  f.Close()
                                                              End Sub}}
                ' The first message is the confirmation, answered "Yes". The second is the
                ' refusal, answered "OK", which is why texts(1) is checked.
                Dim texts = RunMenu("btnBillingDateOdometer", screens, "Yes", "OK")
                ' The refusal message comes second because the "Yes" confirmation comes first.
                Assert.Equal("The date entered is the same as the previously used billing date. Please try again.", texts(1))
                ' end_day still T shows the refused save left the day closed.
                Assert.Equal("T", StandIn.Scalar("SELECT TRIM(chrParamValue) FROM tblMstConfig WHERE chrID = 'end_day'"))

                ' Until the billing date is updated, the checklists kept under it are refused.
                texts = RunMenu("btnVehicleInspection", Nothing, "OK")
                ' Only the refusal appears, so the inspection screen never opened.
                Assert.Equal({"You must update the billing date before you can continue."}, texts)
            End Sub)
    End Sub

    ''' <summary>Sets the settings given (key, value, ...) in the table and reloads them as the program does.</summary>
    Friend Shared Sub SetSettings(ParamArray pairs() As String)
        ' Pairs are read two at a time: key at k, value at k + 1. An odd count makes the last
        ' index out of range.
        For k As Integer = 0 To pairs.Length - 1 Step 2
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p1 WHERE chrID = @p0", pairs(k), pairs(k + 1))
        Next
        objConfiguration.LaptopConfiguration()
    End Sub

    ''' <summary>Signs the pad of the signature screen with the mouse, then accepts.</summary>
    Friend Shared Sub Sign(screen As Form)
        ' The signature pad is found by its control name, like any other field.
        Dim pad As Control = Field(screen, "InkSecureSignature1")
        ' The protected mouse handlers are invoked through reflection with a left-button event, as
        ' a real drag would raise them, without moving the system pointer.
        Dim press = Sub(name As String, x As Integer, y As Integer) pad.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(pad, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
        ' A press at (10, 40) followed by moves to (60, 20) and (120, 70) draws two strokes,
        ' enough for the pad to hold a non-empty signature before saving.
        press("OnMouseDown", 10, 40)
        press("OnMouseMove", 60, 20)
        press("OnMouseMove", 120, 70)
        ClickBar(screen, "btnSave")
    End Sub

    ''' <summary>Whether the main menu's gate lets Invoicing through for the vehicle inspection.</summary>
    Friend Shared Function InspectionDone() As Boolean
        ' The main menu is created but never shown; only its gate logic is exercised.
        Using menu As New Energy_Trac.Menu
            ' Inspection is invoked on the fresh menu so boolInspectionDone reflects the current
            ' vehicle inspection state.
            GetType(Energy_Trac.Menu).GetMethod("Inspection", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(menu, Nothing)
            ' The flag is read straight from the menu's private field after Inspection has set it.
            Return CBool(GetType(Energy_Trac.Menu).GetField("boolInspectionDone", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(menu))
        End Using
    End Function

    <Fact>
    Public Sub VehicleInspectionIsSavedSignedPrintedAndFiledAndOpensTheInvoicingGate()
        ' Each printing test uses its own spool folder under the temp directory, so tests never
        ' count each other's jobs.
        Dim spool As String = Path.Combine(Path.GetTempPath(), "N17spool")
        ' SPOOL_ROOT is set before the menu runs. The asserts then expect the job as a file under
        ' the spool folder in a subfolder named after the printer.
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
        KeepingSettings(
            Sub()
                ' The day is open on Day17, location N17, with electronic signing on. The printer
                ' name N17Printer is the subfolder the job should land in.
                SetSettings("bill_date", Day17.ToString("MM/dd/yyyy"), "begin_day", "T", "end_day", "F", "loc_no", "N17", "e_sign_vip", "Y", "Printer Name", "N17Printer")
                ' Removing N17's earlier inspections makes the count below exactly one, and makes
                ' InspectionDone start out False.
                StandIn.Execute("DELETE FROM tblVehicleInspection WHERE chrLocNo = 'N17'")
                ' The PDF name uses the date's short form with "/" replaced by "~"; under a US
                ' culture Day17 gives "Vehicle Inspection 1~17~2017.pdf". It then passes through
                ' ValidateFileName.
                Dim pdf As String = Path.Combine(Application.StartupPath, "VehInspection", objConfiguration.ValidateFileName("Vehicle Inspection " & Day17.ToShortDateString.Replace("/", "~") & ".pdf"))
                If File.Exists(pdf) Then File.Delete(pdf)
                ' The spool folder is emptied first so Assert.Single sees only this run's job.
                If Directory.Exists(spool) Then Directory.Delete(spool, True)
                Try
                    ' The gate must be closed before the inspection, so the final True proves the
                    ' save opened it.
                    Assert.False(InspectionDone())
                    Dim screens As New Dictionary(Of Type, Action(Of Form)) From {
                        {GetType(Energy_Trac.PerformVehicleInspection), Sub(f)
                                                                           Field(f, "txtTruckID").Text = "T17"
                                                                           Field(f, "txtComment").Text = "Left mirror loose"
                                                                           DirectCast(Field(f, "chkNoDefects"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                           DirectCast(Field(f, "chkMirrors"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                           ClickBar(f, "btnSave")
                                                                       End Sub},
                        {GetType(Energy_Trac.eSignature), AddressOf Sign}}
                    ' Only the confirmation message is expected, answered "Yes". The signature
                    ' screen is handled by Sign rather than by a message box answer.
                    Dim texts = RunMenu("btnVehicleInspection", screens, "Yes")

                    Assert.Equal({"Are you sure this information is correct?"}, texts)
                    ' Checked boxes are expected as 1 and boxes left alone, such as brake, as 0.
                    ' The truck ID is trimmed because the column may pad it.
                    Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblVehicleInspection WHERE chrLocNo = 'N17' AND DATE(dtBillingDate) = '2017-01-17' AND no_defect = 1 AND mirrors = 1 AND brake = 0 AND TRIM(truckID) = 'T17' AND remarks = 'Left mirror loose'")))
                    Assert.Equal("T17", StandIn.Scalar("SELECT TRIM(chrParamValue) FROM tblMstConfig WHERE chrID = 'truckID'"))
                    Assert.True(File.Exists(Path.Combine(Application.StartupPath, "Driversign.jpeg")))
                    Assert.True(File.Exists(pdf))
                    ' GetFiles throws if the printer subfolder was never created, so a missing
                    ' print job fails the test here.
                    Dim printed = Directory.GetFiles(Path.Combine(spool, "N17Printer"))
                    ' Exactly one job is expected in the folder.
                    Assert.Single(printed)
                    Assert.Contains("T17", File.ReadAllText(printed(0)))
                    ' The main menu's gate now lets Invoicing through.
                    Assert.True(InspectionDone())
                Finally
                    StandIn.Execute("DELETE FROM tblVehicleInspection WHERE chrLocNo = 'N17'")
                    ' Clearing SPOOL_ROOT keeps later tests from inheriting this test's spool
                    ' folder.
                    Environment.SetEnvironmentVariable("SPOOL_ROOT", Nothing)
                End Try
            End Sub)
    End Sub

    ''' <summary>The grid view (a component, not a control) of a screen.</summary>
    Friend Shared Function View(screen As Form, name As String) As DevExpress.XtraGrid.Views.Grid.GridView
        ' Grid views are components, not controls, so Controls.Find cannot reach them. They are
        ' read as a property by name, the same way as bar items.
        Return DirectCast(screen.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(screen), DevExpress.XtraGrid.Views.Grid.GridView)
    End Function

    <Fact>
    Public Sub RouteSelectionKeepsTheStopsOfTheRoutesSelectedAsTheDaysDriverRoutes()
        ' Seeds one location, three customers and four stops for driver N17. These rows exist only
        ' for this test and are removed in Finally.
        StandIn.Execute("INSERT INTO tblMstLocation (bp_no, bpname) VALUES ('N17', 'North Seventeen')")
        For Each c In {"N17C1", "N17C2", "N17C3"}
            StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, lname) VALUES (@p0, @p1)", c, "Name " & c)
        Next
        ' Each stop is route, sequence, customer and degree-day value. Route N1 has two stops, N2
        ' one and N3 one.
        Dim stops = {({"N1", "1", "N17C1", "100"}), ({"N1", "2", "N17C2", "200"}), ({"N2", "1", "N17C3", "300"}), ({"N3", "1", "N17C1", "400"})}
        For Each st In stops
            StandIn.Execute("INSERT INTO tblMstRoutes (dmdriv, dmrtpr, rmrte, dmrtsq, dmpat, dmtank, dmndd, bp_no) VALUES ('N17', 'A', @p0, @p1, @p2, 1, @p3, 'N17')", st(0), st(1), st(2), st(3))
        Next
        ' The whole driver-routes table is emptied, so the total count below shows what this
        ' selection alone saved.
        StandIn.Execute("DELETE FROM tblDriverRoutes")
        Try
            Dim screens As New Dictionary(Of Type, Action(Of Form)) From {
                {GetType(Energy_Trac.Lookup), Sub(f)
                                                  Dim gv = View(f, "grvLookup")
                                                  For i As Integer = 0 To gv.RowCount - 1
                                                      ' bp_no may be padded, hence Trim. Every N17 row is
                                                      ' ticked and focused on the Lookup screen.
                                                      If Trim(gv.GetDataRow(i)("bp_no").ToString) = "N17" Then
                                                          gv.GetDataRow(i)("Select") = True
                                                          gv.FocusedRowHandle = i
                                                      End If
                                                  Next
                                                  ClickBar(f, "btnSelect")
                                              End Sub},
                {GetType(Energy_Trac.DegreeDayRoute), Sub(f)
                                                          Dim gv = View(f, "GridView1")
                                                          For i As Integer = 0 To gv.RowCount - 1
                                                              ' Routes are listed as "A~N1" here, matching the
                                                              ' seeded dmrtpr 'A' and rmrte 'N1'. Only N1 and N2
                                                              ' are ticked, so N3 stays out.
                                                              If {"A~N1", "A~N2"}.Contains(Trim(gv.GetDataRow(i)("rmrte").ToString)) Then gv.GetDataRow(i)("Select") = True
                                                          Next
                                                          ' Route selection is ended before the radio groups
                                                          ' are set and the data saved, the order the screen
                                                          ' takes its steps in.
                                                          ClickBar(f, "btnEndRouteSelection")
                                                          DirectCast(Field(f, "radSelectTanksToInclude"), DevExpress.XtraEditors.RadioGroup).SelectedIndex = 0
                                                          DirectCast(Field(f, "radSelectRouteSortingOrder"), DevExpress.XtraEditors.RadioGroup).SelectedIndex = 0
                                                          ClickBar(f, "btnSave")
                                                          ClickBar(f, "btnClose")
                                                      End Sub}}
            ' The single "OK" answers the summary message shown on saving.
            Dim texts = RunMenu("btnRouteSelection", screens, "OK")

            Assert.Single(texts)
            Assert.StartsWith("You are saving the data with the following choices.", texts(0))
            ' Three rows are expected: the two N1 stops plus the one N2 stop. The N3 stop is
            ' excluded.
            Assert.Equal(3, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDriverRoutes WHERE dmdriv = 'N17' AND rmrte IN ('N1', 'N2')")))
            ' The total of three matches the N17 count, so nothing else was written to
            ' tblDriverRoutes.
            Assert.Equal(3, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblDriverRoutes")))
        Finally
            ' Cleanup runs in dependency order: driver routes, then routes, then customers, then
            ' the location.
            StandIn.Execute("DELETE FROM tblDriverRoutes WHERE dmdriv = 'N17'")
            StandIn.Execute("DELETE FROM tblMstRoutes WHERE dmdriv = 'N17'")
            StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id LIKE 'N17%'")
            StandIn.Execute("DELETE FROM tblMstLocation WHERE bp_no = 'N17'")
        End Try
    End Sub

    <Fact>
    Public Sub RouteListPrintsTheDaysStopsToThePrinter()
        Dim spool As String = Path.Combine(Path.GetTempPath(), "N17routes")
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
        StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, lname, fname) VALUES ('N17C4', 'Northcott', 'Nell')")
        ' Only the master route row carries the gallons 180.5, the address and the instructions.
        ' The driver route row below carries none of them.
        StandIn.Execute("INSERT INTO tblMstRoutes (dmdriv, dmrtpr, rmrte, dmrtsq, dmpat, dmtank, dmtsze, dmndd, ddgal, ddkfac, dmcoun, deladdr, specinstructions, bp_no) VALUES ('N17', 'A', 'N4', 1, 'N17C4', 1, 500, 2400, 180.5, 4.25, 'NORTH', '17 Birch Lane', 'Dog in yard', 'N17')")
        ' This driver route row is the day's stop the route list prints.
        StandIn.Execute("INSERT INTO tblDriverRoutes (dmdriv, dmrtpr, rmrte, dmrtsq, dmpat, dmtank, dmtsze, dmndd) VALUES ('N17', 'A', 'N4', 1, 'N17C4', 1, 500, 2400)")
        ' The spool folder is cleared before printing so Single finds just this job.
        If Directory.Exists(spool) Then Directory.Delete(spool, True)
        KeepingSettings(
            Sub()
                ' Only the printer is changed; its old value is restored by KeepingSettings.
                SetSettings("Printer Name", "N17Printer")
                Try
                    Dim screens As New Dictionary(Of Type, Action(Of Form)) From {
                        {GetType(Energy_Trac.DegreeDayRouteViewPrint), Sub(f)
                                                                           ClickBar(f, "btnPrint")
                                                                           f.Close()
                                                                       End Sub}}
                    ' No: the route list without the delivery addresses and special instructions.
                    Dim texts = RunMenu("btnRouteViewPrint", screens, "No")

                    ' The question is the only message, so no other dialog came up during
                    ' printing.
                    Assert.Equal({"Do you want to print delivery addresses" & vbCrLf & "and special instructions?"}, texts)
                    Dim printed = Directory.GetFiles(Path.Combine(spool, "N17Printer"))
                    Assert.Single(printed)
                    Dim text As String = File.ReadAllText(printed(0))
                    Assert.Contains("N17C4", text)
                    ' The name is expected as last name then first name.
                    Assert.Contains("Northcott Nell", text)
                    ' 180.5 is stored only in tblMstRoutes, so its presence shows the list draws
                    ' on the master route row.
                    Assert.Contains("180.5", text)
                    ' After the "No" answer, the seeded address must not appear.
                    Assert.DoesNotContain("Birch Lane", text)
                Finally
                    StandIn.Execute("DELETE FROM tblDriverRoutes WHERE dmdriv = 'N17'")
                    StandIn.Execute("DELETE FROM tblMstRoutes WHERE dmdriv = 'N17'")
                    StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id LIKE 'N17%'")
                    Environment.SetEnvironmentVariable("SPOOL_ROOT", Nothing)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub LPHosePipingCheckIsSavedSignedPrintedAndFiled()
        Dim spool As String = Path.Combine(Path.GetTempPath(), "N17hose")
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
        KeepingSettings(
            Sub()
                SetSettings("bill_date", Day17.ToString("MM/dd/yyyy"), "begin_day", "T", "end_day", "F", "loc_no", "N17", "lp_item1", "N17LP", "e_sign_lp_piping_Check", "Y", "Printer Name", "N17Printer")
                ' Clearing Day17's inspections makes the count below exactly one.
                StandIn.Execute("DELETE FROM tblHosePipingInspection WHERE DATE(currentdate) = @p0", Day17)
                Dim pdf As String = Path.Combine(Application.StartupPath, "HosePipeCheck", objConfiguration.ValidateFileName("HosePipe Check " & Day17.ToShortDateString.Replace("/", "~") & ".pdf"))
                If File.Exists(pdf) Then File.Delete(pdf)
                If Directory.Exists(spool) Then Directory.Delete(spool, True)
                Try
                    Dim screens As New Dictionary(Of Type, Action(Of Form)) From {
                        {GetType(Energy_Trac.PerformLPHosePipingSystemCheck), Sub(f)
                                                                                 Field(f, "txtTruckTankNumber").Text = "TT17"
                                                                                 Field(f, "txtDateTested").Text = "03/01/2016"
                                                                                 Field(f, "txtHoseAssemblyIdNumber").Text = "HA-17"
                                                                                 ' Index 1 marks item 1 as a defect, so the row
                                                                                 ' should have delhose1o = 0 and delhose1d = 1, with
                                                                                 ' the explanation typed next. Index 0 on item 2
                                                                                 ' marks it OK.
                                                                                 DirectCast(Field(f, "radOkDefect01"), DevExpress.XtraEditors.RadioGroup).SelectedIndex = 1
                                                                                 Field(f, "txtExplain01").Text = "Cover worn"
                                                                                 DirectCast(Field(f, "radOkDefect02"), DevExpress.XtraEditors.RadioGroup).SelectedIndex = 0
                                                                                 ClickBar(f, "btnSave")
                                                                             End Sub},
                        {GetType(Energy_Trac.eSignature), AddressOf Sign}}
                    Dim texts = RunMenu("btnLPHosePipingCheck", screens, "Yes")

                    Assert.Equal({"Are you sure this information is correct?"}, texts)
                    ' Each checked item maps to an o or d flag pair, plus the explanation text for
                    ' a defect.
                    Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblHosePipingInspection WHERE DATE(currentdate) = @p0 AND TRIM(trcktnknum) = 'TT17' AND TRIM(hoseidnum) = 'HA-17' AND delhose1o = 0 AND delhose1d = 1 AND delhose1ex = 'Cover worn' AND delhose2o = 1 AND delhose2d = 0", Day17)))
                    Assert.True(File.Exists(Path.Combine(Application.StartupPath, "Person Performing Inspectionsign.jpeg")))
                    Assert.True(File.Exists(pdf))
                    Dim printed = Directory.GetFiles(Path.Combine(spool, "N17Printer"))
                    Assert.Single(printed)
                    ' The printed text must contain both the truck tank number and the defect
                    ' explanation.
                    Assert.Contains("TT17", File.ReadAllText(printed(0)))
                    Assert.Contains("Cover worn", File.ReadAllText(printed(0)))
                Finally
                    StandIn.Execute("DELETE FROM tblHosePipingInspection WHERE DATE(currentdate) = @p0", Day17)
                    Environment.SetEnvironmentVariable("SPOOL_ROOT", Nothing)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub LPPerTransferDailyMonthlyCheckListIsSavedSignedPrintedAndFiled()
        Dim spool As String = Path.Combine(Path.GetTempPath(), "N17lpcheck")
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
        KeepingSettings(
            Sub()
                SetSettings("bill_date", Day17.ToString("MM/dd/yyyy"), "begin_day", "T", "end_day", "F", "loc_no", "N17", "lp_item1", "N17LP", "e_sign_daily_month_check", "Y", "Printer Name", "N17Printer")
                ' Removing N17's earlier rows makes the count below exactly one.
                StandIn.Execute("DELETE FROM tblTranDayMonthInspection WHERE location = 'N17'")
                Dim pdf As String = Path.Combine(Application.StartupPath, "LPCheck", objConfiguration.ValidateFileName("LPCheck " & Day17.ToShortDateString.Replace("/", "~") & ".pdf"))
                If File.Exists(pdf) Then File.Delete(pdf)
                If Directory.Exists(spool) Then Directory.Delete(spool, True)
                Try
                    Dim screens As New Dictionary(Of Type, Action(Of Form)) From {
                        {GetType(Energy_Trac.LPPerTransferDailyMonthlyCheckList), Sub(f)
                                                                                     DirectCast(Field(f, "chkVerify1"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                                     DirectCast(Field(f, "chkVerify3"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                                     ' Leaving the page saves it; the save writes the page shown.
                                                                                     ClickBar(f, "btnDailyMonthly")
                                                                                     ' These boxes are on the page shown after switching.
                                                                                     ' The assert expects them saved as daily = 1 and
                                                                                     ' monthly3 = 1, with monthly1 left 0.
                                                                                     DirectCast(Field(f, "chkVerify6"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                                     DirectCast(Field(f, "chkVerify9"), DevExpress.XtraEditors.CheckEdit).Checked = True
                                                                                     ClickBar(f, "btnSave")
                                                                                 End Sub},
                        {GetType(Energy_Trac.eSignature), AddressOf Sign}}
                    Dim texts = RunMenu("btnLPCheckList", screens, "Yes")

                    Assert.Equal({"Are you sure this information is correct?"}, texts)
                    ' The first page's ticks give pertrans1 = 1 and pertrans3 = 1, with pertrans2
                    ' left 0. That shows both pages were stored in one row.
                    Assert.Equal(1, CInt(StandIn.Scalar("SELECT COUNT(*) FROM tblTranDayMonthInspection WHERE location = 'N17' AND DATE(currentdate) = @p0 AND pertrans1 = 1 AND pertrans2 = 0 AND pertrans3 = 1 AND daily = 1 AND monthly1 = 0 AND monthly3 = 1", Day17)))
                    Assert.True(File.Exists(Path.Combine(Application.StartupPath, "Completedsign.jpeg")))
                    Assert.True(File.Exists(pdf))
                    Dim printed = Directory.GetFiles(Path.Combine(spool, "N17Printer"))
                    Assert.Single(printed)
                    ' The print carries the date in MM/dd/yyyy form, 01/17/2017 for Day17.
                    Assert.Contains("Date of Inspection: " & Day17.ToString("MM/dd/yyyy"), File.ReadAllText(printed(0)))
                Finally
                    StandIn.Execute("DELETE FROM tblTranDayMonthInspection WHERE location = 'N17'")
                    Environment.SetEnvironmentVariable("SPOOL_ROOT", Nothing)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub WithoutReportsTheRouteListGoesAsTextWithTheDeliveryAddressesAsked()
        Dim spool As String = Path.Combine(Path.GetTempPath(), "N17routetext")
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
        StandIn.Execute("INSERT INTO tblMstCustomer (cust_id, lname, fname) VALUES ('N17C5', 'Norris', 'Noel')")
        StandIn.Execute("INSERT INTO tblMstRoutes (dmdriv, dmrtpr, rmrte, dmrtsq, dmpat, dmtank, dmtsze, dmndd, deladdr, specinstructions, bp_no) VALUES ('N17', 'A', 'N5', 1, 'N17C5', 2, 250, 1900, '5 Cedar Court', 'Call ahead', 'N17')")
        StandIn.Execute("INSERT INTO tblDriverRoutes (dmdriv, dmrtpr, rmrte, dmrtsq, dmpat, dmtank, dmtsze, dmndd) VALUES ('N17', 'A', 'N5', 1, 'N17C5', 2, 250, 1900)")
        If Directory.Exists(spool) Then Directory.Delete(spool, True)
        KeepingSettings(
            Sub()
                ' Turning "DevXpress Reports" to N sends the route list down the text printing
                ' path.
                SetSettings("Printer Name", "N17Printer", "DevXpress Reports", "N")
                Try
                    Dim screens As New Dictionary(Of Type, Action(Of Form)) From {
                        {GetType(Energy_Trac.DegreeDayRouteViewPrint), Sub(f)
                                                                           ClickBar(f, "btnPrint")
                                                                           f.Close()
                                                                       End Sub}}
                    ' "Yes" to the address question includes the delivery addresses and special
                    ' instructions in the text.
                    RunMenu("btnRouteViewPrint", screens, "Yes")

                    ' Single() fails unless exactly one job was spooled.
                    Dim text As String = File.ReadAllText(Directory.GetFiles(Path.Combine(spool, "N17Printer")).Single())
                    Assert.Contains("ROUTE LIST", text)
                    Assert.Contains("Norris Noel", text)
                    Assert.Contains("5 Cedar Court", text)
                    Assert.Contains("Call ahead", text)
                Finally
                    StandIn.Execute("DELETE FROM tblDriverRoutes WHERE dmdriv = 'N17'")
                    StandIn.Execute("DELETE FROM tblMstRoutes WHERE dmdriv = 'N17'")
                    StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id LIKE 'N17%'")
                    Environment.SetEnvironmentVariable("SPOOL_ROOT", Nothing)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub TheLPCheckListReportOfADayWithoutAnInspectionIsBuiltBlank()
        ' No inspection row remains for N17, so the report has nothing to fill in.
        StandIn.Execute("DELETE FROM tblTranDayMonthInspection WHERE location = 'N17'")
        ' The report is built directly for Day17 and location N17, without going through any
        ' screen.
        Using report As New Energy_Trac.LP_Transfer_Daily(Day17, "N17")
            ' The label keeps its caption with no date after it, and the first check box stays
            ' unchecked.
            Assert.Equal("Date of Inspection: ", DirectCast(MeterTests.Member(report, "XrLabel3"), DevExpress.XtraReports.UI.XRLabel).Text)
            Assert.False(DirectCast(MeterTests.Member(report, "XrCheckBox1"), DevExpress.XtraReports.UI.XRCheckBox).Checked)
        End Using
    End Sub
End Class
