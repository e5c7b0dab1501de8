Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Display Files (customer info, the data viewer, tank wagon inventory, certificates), F9 Customer
''' and F10 Routes, run as the menus open them, over rows whose keys start with U27.
''' </summary>
Public Class DisplayTests
    Implements IClassFixture(Of StandIn), IDisposable

    ''' <summary>
    ''' Each test instance gets its own spool root, made unique by a GUID in "N" form (32 hex
    ''' digits, no dashes), so Spooled reads only jobs printed during this test and Dispose can
    ''' delete the whole folder.
    ''' </summary>
    Private ReadOnly spool As String = Path.Combine(Path.GetTempPath(), "U27spool-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The configuration is a static field of Energy_Trac.Startup, read once by reflection;
    ''' SetConfig and the EditFormName assertion both go through this one object, so a setting a
    ''' test changes stays in force for later tests unless a constructor or Finally sets it again.
    ''' </summary>
    Private Shared ReadOnly Config As Object = GetType(Energy_Trac.Menu).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing)

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this constructor resets the configuration and
    ''' the U27 rows before each one.
    ''' </summary>
    Public Sub New()
        ' Set before any form prints; Spooled expects the jobs for printer U27Printer in a folder
        ' of that name under this root.
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
        ' DriverID U27 matches the chrDriverID and dmdriv of the tank, item and route rows below,
        ' so the truck and route screens find them.
        SetConfig("DriverID", "U27")
        SetConfig("PrinterName", "U27Printer")
        SetConfig("ShowShortCutKey", False)
        SetConfig("RouteSelected", False)
        SetConfig("DevExpressReports", "Y")
        SetConfig("MeterType", 0)
        ' Starts empty, so the history test's check that it is empty afterwards holds only if the
        ' forms leave it that way.
        SetConfig("EditFormName", "")
        ' Keys start with U27, except terms code U7 and discount location U2X. The booking ties
        ' U27A to item U27FUEL, location U27 and terms U7. The split and special price belong to
        ' U27B. The U2X discount is the one that must stay out of the U27 discount view.
        Dim rows = {
            "INSERT INTO tblMstCustomer (cust_id, fname, lname, addr1, city, state, zip, terms, cshonl, tax, lien, cr, member) VALUES ('U27A', 'Ann', 'Uxbridge', '1 Oak St', 'Ames', 'IA', '50010', 'U7', 'N', 'Y', 'N', 500, 'Y')",
            "INSERT INTO tblMstCustomer (cust_id, fname, lname, addr1, city, state) VALUES ('U27B', 'Bob', 'Uxley', '2 Elm St', 'Boone', 'IA')",
            "INSERT INTO tblMstCustomerAR (cust_id, currentbal, cpay, d31, d61, d91, chrLastPaymentAmt, chrLastPaymentDate) VALUES ('U27A', 812.5, 100, 20, 0, 0, '50.00', '01/02/2024')",
            "INSERT INTO tblMstCustomerNotes (cust_id, intLine, comment) VALUES ('U27A', 1, 'Dog in yard')",
            "INSERT INTO tblMstItemMaster1 (initm, indesc, uom, postprice) VALUES ('U27FUEL', 'U27 Heating Oil', 'GAL', 3.1)",
            "INSERT INTO tblMstLocation (bp_no, bpname) VALUES ('U27', 'U27 Plant')",
            "INSERT INTO tblMstTerms (chrTermsCode, chrDescription) VALUES ('U7', 'U27 Net 30')",
            "INSERT INTO tblMstBookings (cust_id, initm, bp_no, term, BkdAmt, AmtDel) VALUES ('U27A', 'U27FUEL', 'U27', 'U7', 500, 120)",
            "INSERT INTO tblMstSplits (splot, spcust, sploc, spprct) VALUES ('U27L', 'U27B', 'U27', 50)",
            "INSERT INTO tblMstSpecialPricing (cust_id, initm, custprice) VALUES ('U27B', 'U27FUEL', 2.899)",
            "INSERT INTO tblMstFuelTax (chrFuelTaxID, chrDescription, state) VALUES ('U27T', 'U27 State Fuel Tax', 'IA')",
            "INSERT INTO tblMstDiscounts (dsloc, dsitem, dsdesc, dsamt) VALUES ('U27', 'U27FUEL', 'U27 Prompt Pay', 0.05)",
            "INSERT INTO tblMstDiscounts (dsloc, dsitem, dsdesc, dsamt) VALUES ('U2X', 'U27FUEL', 'U27 Other Plant', 0.07)",
            "INSERT INTO tblTankInventory (chrDriverID, item_no, end_inv) VALUES ('U27', 'U27FUEL', 1500)",
            "INSERT INTO tblItemInventory (chrDriverID, chrItemID, chrItemDesc, decQuantity) VALUES ('U27', 'U27OIL', 'U27 Motor Oil', 12)",
            "INSERT INTO tblDriverRoutes (dmdriv, rmrte, dmrtsq, dmpat, dmtank, dmtsze, dmcomm) VALUES ('U27', 'U27R', 1, 'U27A', 1, 500, 'U27FUEL')",
            "INSERT INTO tblDrvBillingHeader (ticket_no, patr_no, bdate, tran_type, amount) VALUES ('U27000001', 'U27A', NOW(), 'INV', 310)",
            "INSERT INTO tblDrvBillingDetail (ticket_no, patr_no, item_no, description, quantity, unit_price, amount) VALUES ('U27000001', 'U27A', 'U27FUEL', 'U27 Heating Oil', 100, 3.1, 310)",
            "INSERT INTO tblDrvTicketComments (ticket_no, chrCommentType, chrComment) VALUES ('U27000001', 'INV', 'U27 left at door')"}
        ' Cleanup runs before the inserts, so rows left by an interrupted earlier run cannot
        ' double up or add extra matches to the assertions.
        Cleanup()
        For Each statement In rows
            StandIn.Execute(statement)
        Next
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test, pass or fail, so the rows and spool folder never carry
    ''' over.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Cleanup()
        ' The folder exists only if something was printed, hence the check.
        If Directory.Exists(spool) Then Directory.Delete(spool, True)
    End Sub

    ''' <summary>
    ''' Each delete uses the same key pattern as its insert. Terms go by exact code 'U7' because it
    ''' does not start with U27. The U2X discount is still removed, because dsitem LIKE 'U27%'
    ''' matches its item U27FUEL.
    ''' </summary>
    Private Shared Sub Cleanup()
        For Each statement In {"DELETE FROM tblMstCustomer WHERE cust_id LIKE 'U27%'", "DELETE FROM tblMstCustomerAR WHERE cust_id LIKE 'U27%'",
                         "DELETE FROM tblMstCustomerNotes WHERE cust_id LIKE 'U27%'", "DELETE FROM tblMstItemMaster1 WHERE initm LIKE 'U27%'",
                         "DELETE FROM tblMstLocation WHERE bp_no = 'U27'", "DELETE FROM tblMstTerms WHERE chrTermsCode = 'U7'",
                         "DELETE FROM tblMstBookings WHERE cust_id LIKE 'U27%'", "DELETE FROM tblMstSplits WHERE splot LIKE 'U27%'",
                         "DELETE FROM tblMstSpecialPricing WHERE cust_id LIKE 'U27%'", "DELETE FROM tblMstFuelTax WHERE chrFuelTaxID LIKE 'U27%'",
                         "DELETE FROM tblMstDiscounts WHERE dsitem LIKE 'U27%'", "DELETE FROM tblTankInventory WHERE chrDriverID = 'U27'",
                         "DELETE FROM tblItemInventory WHERE chrDriverID = 'U27'", "DELETE FROM tblDriverRoutes WHERE dmdriv = 'U27'",
                         "DELETE FROM tblDrvBillingHeader WHERE ticket_no LIKE 'U27%'", "DELETE FROM tblDrvBillingDetail WHERE ticket_no LIKE 'U27%'",
                         "DELETE FROM tblDrvTicketComments WHERE ticket_no LIKE 'U27%'"}
            StandIn.Execute(statement)
        Next
    End Sub

    ''' <summary>
    ''' GetProperty returns Nothing for a misspelled name, and the call then fails with a
    ''' NullReferenceException, so a typo shows up at once.
    ''' </summary>
    Private Shared Sub SetConfig(name As String, value As Object)
        Config.GetType().GetProperty(name).SetValue(Config, value, Nothing)
    End Sub

    ''' <summary>A control or component of a form by its designer name.</summary>
    Private Shared Function Part(form As Object, name As String) As Object
        ' VB exposes designer controls declared WithEvents as properties, so they are looked up as
        ' instance properties, public or not; an unknown name gives Nothing and the call fails.
        Return form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(form, Nothing)
    End Function

    Private Shared Function Rows(form As Form, grid As String) As DataTable
        ' Assumes the grid is bound straight to a DataTable; any other DataSource makes DirectCast
        ' throw InvalidCastException.
        Return DirectCast(DirectCast(Part(form, grid), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
    End Function

    Private Shared Function Has(table As DataTable, value As String) As Boolean
        ' True if any cell of any row, turned to text and trimmed, equals value exactly. Trimming
        ' absorbs CHAR padding, but formatting must match: "812.50" is found only if the form
        ' wrote the balance 812.5 with two decimals.
        Return table.Rows.Cast(Of DataRow)().Any(Function(r) r.ItemArray.Any(Function(v) Trim(Convert.ToString(v)) = value))
    End Function

    ''' <summary>
    ''' Runs action with a timer that hands each newly shown form (Lookup, data screens, the project
    ''' message box) to answer once; the project message box is answered Yes/OK unless answer closes it
    ''' itself, and its text is kept in messages.
    ''' </summary>
    Private Shared Sub Drive(action As Action, answer As Action(Of Form), messages As List(Of String))
        ' Forms already handled go here, so a form that stays open across many ticks is answered
        ' only once.
        Dim seen As New HashSet(Of Form)
        ' A Windows Forms timer ticks through the message loop, and the modal loop of ShowDialog
        ' keeps pumping messages. Ticks therefore keep coming every 100 ms while the action's
        ' dialogs are open.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Only the form on top (the last shown) is answered: a form's Load may open another.
                    Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible)
                    ' Nothing visible, or the top form was already answered: wait for the next
                    ' tick.
                    If f Is Nothing OrElse Not seen.Add(f) Then Exit Sub
                    If f.GetType().Name = "MessageBoxForm" Then
                        ' The text of this message box is in its private field msgbox_text, read
                        ' by reflection; the box is then closed with OK.
                        messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                        ' BeginInvoke queues the answer to run after this tick handler returns;
                        ' setting DialogResult on a modal form closes it.
                        f.BeginInvoke(New MethodInvoker(Sub() f.DialogResult = DialogResult.OK))
                    ElseIf TypeOf f Is Energy_Trac.MessageBox Then
                        ' The project's own message box keeps its text in lblMessage.
                        messages.Add(DirectCast(Part(f, "lblMessage"), Control).Text)
                        ' The box is closed with the DialogResult of its first button, or with OK
                        ' if that button has none. A Yes/No box whose first button returns Yes is
                        ' therefore answered Yes.
                        f.BeginInvoke(New MethodInvoker(Sub() f.DialogResult = If(CType(Part(f, "btnButton1"), Button).DialogResult = DialogResult.None, DialogResult.OK, CType(Part(f, "btnButton1"), Button).DialogResult)))
                    Else
                        ' Every other form goes to the caller's answer, also queued, so that any
                        ' dialogs it opens run their modal loops outside the tick handler.
                        f.BeginInvoke(New MethodInvoker(Sub() answer(f)))
                    End If
                End Sub
            ' Started before the action, so the first form the action shows is already seen.
            timer.Start()
            ' The action usually blocks in ShowDialog until its form closes; the Using then
            ' disposes the timer, ending the ticks.
            action()
        End Using
    End Sub

    ''' <summary>Shows the menu, presses its button as a user does, and closes the menu again.</summary>
    Private Shared Sub Press(menu As Form, button As String, answer As Action(Of Form), messages As List(Of String))
        ' The menu is the first form the timer hands over. Its button is clicked there, and
        ' PerformClick returns only after the screens it opened modally have been answered and
        ' closed. Closing the menu then ends ShowDialog and returns from Drive.
        Drive(Sub() menu.ShowDialog(),
              Sub(f)
                  If f Is menu Then
                      DirectCast(Part(menu, button), Button).PerformClick()
                      menu.Close()
                  Else
                      answer(f)
                  End If
              End Sub, messages)
    End Sub

    ''' <summary>Picks the Lookup row holding value, as a user ticks it and presses Select.</summary>
    Private Shared Sub Pick(lookup As Form, value As String)
        ' The Lookup's grid view, read by designer name.
        Dim view = DirectCast(Part(lookup, "grvLookup"), DevExpress.XtraGrid.Views.Grid.GridView)
        ' The first row with a trimmed cell equal to value gets its Select column ticked and is
        ' focused. If no row matches, Select is still pressed with nothing ticked.
        For i As Integer = 0 To view.RowCount - 1
            If view.GetDataRow(i).ItemArray.Any(Function(v) Trim(Convert.ToString(v)) = value) Then
                view.GetDataRow(i)("Select") = True
                view.FocusedRowHandle = i
                Exit For
            End If
        Next
        ' btnSelect is a DevExpress bar item, not a Button, so it is clicked through
        ' BarItem.PerformClick.
        DirectCast(Part(lookup, "btnSelect"), DevExpress.XtraBars.BarItem).PerformClick()
    End Sub

    ''' <summary>
    ''' Joins with line feeds the text of every file in this instance's U27Printer folder whose name
    ''' or contents holds job. It gives "" if nothing was ever printed, so a Contains assertion then
    ''' fails.
    ''' </summary>
    Private Function Spooled(job As String) As String
        Dim folder = Path.Combine(spool, "U27Printer")
        If Not Directory.Exists(folder) Then Return ""
        Return String.Join(vbLf, Directory.GetFiles(folder).Where(Function(f) Path.GetFileName(f).Contains(job) OrElse File.ReadAllText(f).Contains(job)).Select(Function(f) File.ReadAllText(f)))
    End Function

    Private Shared Sub CloseForm(f As Form)
        ' btnClose is not the same control type on every form, so PerformClick is found by
        ' reflection instead of a cast.
        DirectCast(Part(f, "btnClose"), Object).GetType().GetMethod("PerformClick").Invoke(Part(f, "btnClose"), Nothing)
    End Sub

    <Fact>
    Public Sub ViewTermsCodesShowsTheTermsAndPrintsThemThroughDataViewPrint()
        Dim seen As DataTable = Nothing, messages As New List(Of String)
        Using menu As New Energy_Trac.MenuDisplayFiles
            Press(menu, "btnViewTermsCodes",
                  Sub(f)
                      ' The terms codes grid opens in a FuelTax form; printing from it leads to a
                      ' DataViewPrint form, which is printed and closed in turn.
                      If TypeOf f Is Energy_Trac.FuelTax Then
                          seen = Rows(f, "grdView")
                          DirectCast(Part(f, "btnPrint"), DevExpress.XtraBars.BarItem).PerformClick()
                          CloseForm(f)
                      ElseIf TypeOf f Is Energy_Trac.DataViewPrint Then
                          DirectCast(Part(f, "btnPrint"), DevExpress.XtraBars.BarItem).PerformClick()
                          CloseForm(f)
                      End If
                  End Sub, messages)
        End Using
        Assert.True(Has(seen, "U27 Net 30"))
        ' The print asks for confirmation first; Drive answers it and records its text.
        Assert.Contains(messages, Function(m) m.StartsWith("You have chosen to print the report"))
        Dim printed = Spooled("VIEW TERMS CODES")
        ' On failure the recorded messages are shown, which tells whether the print was confirmed.
        Assert.True(printed.Contains("U27 Net 30"), String.Join("|", messages) )
    End Sub

    <Fact>
    Public Sub EachDataViewShowsItsRowsAndDiscountsOfOtherLocationsStayOut()
        Dim views As New Dictionary(Of String, DataTable), messages As New List(Of String)
        Using menu As New Energy_Trac.MenuDisplayFiles
            ' The same menu is shown once per button, and each button's grid is kept under the
            ' button's name.
            For Each button In {"btnViewFuelTaxes", "btnViewProductPrices", "btnViewAvailableDiscounts", "btnViewInventoryItems"}
                Press(menu, button,
                      Sub(f)
                          If TypeOf f Is Energy_Trac.FuelTax Then
                              views(button) = Rows(f, "grdView")
                              CloseForm(f)
                          End If
                      End Sub, messages)
            Next
        End Using
        Assert.True(Has(views("btnViewFuelTaxes"), "U27 State Fuel Tax"))
        Assert.True(Has(views("btnViewProductPrices"), "U27 Heating Oil"))
        Assert.True(Has(views("btnViewInventoryItems"), "U27FUEL"))
        Assert.True(Has(views("btnViewAvailableDiscounts"), "U27 Prompt Pay"))
        ' The discount view for location U27 must show the U27 row and leave out the U2X row for
        ' the same item.
        Assert.False(Has(views("btnViewAvailableDiscounts"), "U27 Other Plant"))
    End Sub

    <Fact>
    Public Sub CustomerInfoShowsTheAccountAndPrintsTheCustomerReport()
        Dim seen As DataTable = Nothing, messages As New List(Of String)
        Using menu As New Energy_Trac.MenuDisplayFiles
            Press(menu, "btnViewCustomer",
                  Sub(f)
                      If TypeOf f Is Energy_Trac.MenuCustomerInfo Then
                          ' Inside the customer-info menu, View Account opens a Lookup, answered
                          ' with U27A, and then the account grid.
                          DirectCast(Part(f, "btnViewAccount"), Button).PerformClick()
                          CloseForm(f)
                      ElseIf TypeOf f Is Energy_Trac.Lookup Then
                          Pick(f, "U27A")
                      ElseIf TypeOf f Is Energy_Trac.FuelTax Then
                          seen = Rows(f, "grdView")
                          DirectCast(Part(f, "btnPrint"), DevExpress.XtraBars.BarItem).PerformClick()
                          CloseForm(f)
                      End If
                  End Sub, messages)
        End Using
        ' The grid shows fname and lname together as "Ann Uxbridge", and currentbal 812.5 with two
        ' decimals.
        Assert.True(Has(seen, "Ann Uxbridge"))
        Assert.True(Has(seen, "812.50"))
        ' The customer report is found by the last name it contains.
        Dim printed = Spooled("Uxbridge")
        Assert.Contains("1 Oak St", printed)
    End Sub

    <Fact>
    Public Sub CustomerBookingsAtTheChosenLocationSplitsAndSpecialPricesShowAndBookingsAndSpecialPricesPrint()
        Dim views As New Dictionary(Of String, DataTable), messages As New List(Of String)
        Using menu As New Energy_Trac.MenuCustomerInfo
            For Each button In {"btnViewBookings", "btnViewSplits", "btnViewSpecialPricing"}
                Press(menu, button,
                      Sub(f)
                          If TypeOf f Is Energy_Trac.Lookup Then
                              ' Each of these screens asks through a Lookup, answered with the row
                              ' holding exactly "U27".
                              Pick(f, "U27")
                          ElseIf TypeOf f Is Energy_Trac.FuelTax Then
                              views(button) = Rows(f, "grdView")
                              ' Only the bookings and special-pricing reports are printed and
                              ' checked; the splits grid is only read.
                              If button <> "btnViewSplits" Then DirectCast(Part(f, "btnPrint"), DevExpress.XtraBars.BarItem).PerformClick()
                              CloseForm(f)
                          End If
                      End Sub, messages)
            Next
        End Using
        Assert.True(Has(views("btnViewBookings"), "U27A"))
        ' Every booking shown has a Location starting with U27, so only the chosen location's
        ' bookings appear.
        Assert.True(views("btnViewBookings").Rows.Cast(Of DataRow).All(Function(r) Trim(r("Location").ToString).StartsWith("U27")))
        Assert.True(Has(views("btnViewSplits"), "Bob Uxley"))
        ' The special price 2.899 is shown with four decimals.
        Assert.True(Has(views("btnViewSpecialPricing"), "2.8990"))
        Assert.Contains("Bob Uxley", Spooled("ViewSpecialPricingReport"))
        Assert.Contains("U27 Heating Oil", Spooled("ViewCustomerBookingsReport"))
    End Sub

    <Fact>
    Public Sub TestScrollListsTheSplitsLocationsAndKeepsTheOnePicked()
        ' The stored splits location is saved so Finally can put it back; a missing value is
        ' written back as NULL.
        Dim kept As Object = StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'splits_location'")
        SetConfig("DataViewerSelectionName", "View Splits")
        SetConfig("SplitsLocation", "")
        ' A pick made in an earlier list is still flagged.
        SetConfig("ListItemSelected", True)
        Try
            Using screen As New Energy_Trac.TestScroll
                ' The Lookup is answered with U27; any other form, the screen included, is closed
                ' through its btnClose.
                Drive(Sub() screen.ShowDialog(), Sub(f) If TypeOf f Is Energy_Trac.Lookup Then Pick(f, "U27") Else CloseForm(f), New List(Of String))
            End Using
            ' Trimmed because chrParamValue comes back padded.
            Assert.Equal("U27", CStr(StandIn.Scalar("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'splits_location'")).Trim)
        Finally
            StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'splits_location'", If(kept, DBNull.Value))
        End Try
    End Sub

    <Fact>
    Public Sub TankWagonInventoryShowsTheTrucksProductsAndItems()
        Dim bulk As DataTable = Nothing, items As DataTable = Nothing, messages As New List(Of String)
        Using menu As New Energy_Trac.MenuDisplayFiles
            Press(menu, "btnViewTankwagonInventory",
                  Sub(f)
                      If TypeOf f Is Energy_Trac.TankWagonInventory Then
                          ' The tank wagon screen has two grids: bulk products and packaged items.
                          bulk = Rows(f, "grdView")
                          items = Rows(f, "grdItems")
                          CloseForm(f)
                      End If
                  End Sub, messages)
        End Using
        ' end_inv 1500 and decQuantity 12 are both shown with two decimals.
        Assert.True(Has(bulk, "U27 Heating Oil") AndAlso Has(bulk, "1500.00"))
        Assert.True(Has(items, "U27OIL") AndAlso Has(items, "12.00"))
    End Sub

    <Fact>
    Public Sub CertificatesListsTheFolderAndOpensThePickedDocument()
        ' A unique folder of certificates, with a bin folder for the viewer script.
        Dim folder = Path.Combine(Path.GetTempPath(), "U27certs-" & Guid.NewGuid().ToString("N"))
        Dim opener = Path.Combine(folder, "bin")
        Directory.CreateDirectory(opener)
        File.WriteAllText(Path.Combine(folder, "U27 Propane Cert.pdf"), "%PDF-1.4")
        ' The PDF viewer the menu starts: here it notes what it was given.
        File.WriteAllText(Path.Combine(opener, "AcroRd32.exe"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & Path.Combine(folder, "opened") & """" & vbLf)
        ' The script is run through its shebang line, so it must be made executable; the ":" PATH
        ' separator below assumes the same Unix-style host.
        Process.Start("chmod", "+x " & Path.Combine(opener, "AcroRd32.exe")).WaitForExit()
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        ' Put first on PATH, so the menu finds this script before any other program with that
        ' name.
        Environment.SetEnvironmentVariable("PATH", opener & ":" & oldPath)
        SetConfig("prgupdat_certificates", folder)
        Dim messages As New List(Of String)
        Try
            Using menu As New Energy_Trac.MenuDisplayFiles
                Press(menu, "btnCertificatesForms",
                      Sub(f)
                          If TypeOf f Is Energy_Trac.MenuCertificates Then
                              ' Both buttons are pressed in one turn. Certificates opens a Lookup
                              ' of the folder, answered with "U27 Propane Cert". MSDS has no
                              ' folder set, so it shows a message box.
                              DirectCast(Part(f, "btnCertificates"), Button).PerformClick()
                              DirectCast(Part(f, "btnMSDS"), Button).PerformClick()
                              CloseForm(f)
                          ElseIf TypeOf f Is Energy_Trac.Lookup Then
                              Pick(f, "U27 Propane Cert")
                          End If
                      End Sub, messages)
            End Using
            ' The viewer runs as its own process and may finish after the menu closes, so the file
            ' it writes is polled every 100 ms for up to 5 seconds.
            Dim watch = Stopwatch.StartNew()
            While Not File.Exists(Path.Combine(folder, "opened")) AndAlso watch.ElapsedMilliseconds < 5000
                Threading.Thread.Sleep(100)
            End While
            Assert.True(File.Exists(Path.Combine(folder, "opened")), String.Join("|", messages))
            ' The script receives the full path of the picked file; Trim drops the newline added
            ' by echo.
            Assert.Equal(Path.Combine(folder, "U27 Propane Cert.pdf"), File.ReadAllText(Path.Combine(folder, "opened")).Trim())
            ' No MSDS folder is set: the menu says so.
            Assert.Contains("There are no MSDS Sheets on this computer.", messages)
        Finally
            ' PATH and the certificates folder are restored, because both are shared by the whole
            ' process.
            Environment.SetEnvironmentVariable("PATH", oldPath)
            SetConfig("prgupdat_certificates", "")
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub CustomerSearchFindsByNameAndNumberAndOpensTheChosenCustomer()
        Dim byName As DataTable = Nothing, byNumber As DataTable = Nothing, opened As String = Nothing
        Dim messages As New List(Of String)
        Using search As New Energy_Trac.CustomerSearch
            ' Types into the search box and clicks Search; the click runs synchronously, so the
            ' grid can be read straight after.
            Dim find = Sub(text As String)
                           DirectCast(Part(search, "txtFindCustomer"), Control).Text = text
                           DirectCast(Part(search, "btnSearch"), Button).PerformClick()
                       End Sub
            Drive(Sub() search.ShowDialog(),
                  Sub(f)
                      If TypeOf f Is Energy_Trac.CustomerSearch Then
                          find("Uxbridge")
                          byName = Rows(f, "grdFindCustomer")
                          find("U27B")
                          byNumber = Rows(f, "grdFindCustomer")
                          ' A name with no match brings up the "No Data Found." box, which Drive
                          ' answers and records.
                          find("U27 no such name")
                          find("U27A")
                          ' Selecting U27A opens a Customer form, seen on a later tick and closed
                          ' once its CustomerID is noted.
                          DirectCast(Part(f, "btnSelectCustomer"), Button).PerformClick()
                          f.Close()
                      ElseIf TypeOf f Is Energy_Trac.Customer Then
                          opened = DirectCast(f, Energy_Trac.Customer).CustomerID
                          f.Close()
                      End If
                  End Sub, messages)
        End Using
        ' "Uxbridge" matches only U27A, not Uxley, so exactly one row comes back.
        Assert.Equal({"U27A"}, byName.Rows.Cast(Of DataRow).Select(Function(r) Trim(r("cust_id").ToString)).ToArray())
        Assert.True(Has(byNumber, "Bob Uxley"))
        Assert.Contains("No Data Found.", messages)
        Assert.Equal("U27A", opened)
    End Sub

    <Fact>
    Public Sub CustomerHistoryOpensWithTheSearchForTheChosenCustomer()
        Using menu As New Energy_Trac.MenuCustomerInfo
            ' Only the Lookup is answered. The search and history forms stay open after the menu
            ' closes and are found below in Application.OpenForms.
            Press(menu, "btnViewHistory", Sub(f) If TypeOf f Is Energy_Trac.Lookup Then Pick(f, "U27A"), New List(Of String))
        End Using
        ' SingleOrDefault throws if two are open, so a form left over from another test fails this
        ' one.
        Dim search = Application.OpenForms.OfType(Of Energy_Trac.CustomerSearch)().SingleOrDefault()
        Dim history = Application.OpenForms.OfType(Of Energy_Trac.CustomerHistory)().SingleOrDefault()
        Try
            Assert.NotNull(search)
            Assert.Equal("Customer History: U27A", DirectCast(Part(history, "lblTitle"), Control).Text)
            Assert.True(Has(Rows(history, "grdView"), "U27000001"))
            Assert.True(Has(Rows(history, "grdItems"), "U27 Heating Oil"))
            Assert.True(Has(Rows(history, "grdComments"), "U27 left at door"))
            ' The name is cleared, so the next customer search opens without a history.
            Assert.Equal("", Config.GetType().GetProperty("EditFormName").GetValue(Config, Nothing))
        Finally
            ' No Using owns these forms, so they are closed here even when an assertion fails.
            If history IsNot Nothing Then history.Close()
            If search IsNot Nothing Then search.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RoutesShowsTheChosenCustomersTanksAndPrintsTheRoute()
        Dim tanks As DataTable = Nothing, messages As New List(Of String)
        Using menu As New Energy_Trac.Menu
            ' btnRoutes is a bar item on the main menu. It is clicked directly instead of showing
            ' the menu, so the timer sees only the Lookup and the route screen.
            Drive(Sub() DirectCast(Part(menu, "btnRoutes"), DevExpress.XtraBars.BarItem).PerformClick(),
                  Sub(f)
                      If TypeOf f Is Energy_Trac.Lookup Then
                          Pick(f, "U27A")
                      ElseIf TypeOf f Is Energy_Trac.CustomerRoute Then
                          tanks = Rows(f, "grdCustomerRoute")
                          DirectCast(Part(f, "btnPrint"), DevExpress.XtraBars.BarItem).PerformClick()
                          CloseForm(f)
                      End If
                  End Sub, messages)
        End Using
        ' The route grid holds route U27R and the customer's full name.
        Assert.True(Has(tanks, "U27R") AndAlso Has(tanks, "Ann Uxbridge"))
        ' The printed route report must carry the same route and name as the grid.
        Dim printed = Spooled("ViewCustomerRouteReport")
        Assert.Contains("U27R", printed)
        Assert.Contains("Ann Uxbridge", printed)
    End Sub
End Class
