Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Customer Invoicing's Receive Payment on Account, and its re-print and void jobs of invoices,
''' delivery documents and receipts (InvoiceVoid), run from MenuCustomerInvoice as the user runs
''' them. The rows and files are the test's own (tickets and customers starting with P).
''' </summary>
Public Class PaymentVoidTests
    Implements IClassFixture(Of StandIn)

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test gets its own spool
    ''' folder, named with a fresh GUID in "N" form (32 hex digits, no dashes), and prints from one
    ''' test do not mix with another's.
    ''' </summary>
    Private ReadOnly spool As String = Path.Combine(Path.GetTempPath(), "P19spool" & Guid.NewGuid().ToString("N"))
    Private Shared ReadOnly rnd As New Random()

    Public Sub New()
        ' The variable is set on the process before any job runs; Spooled and SpoolHolds look for
        ' prints in the S25Printer subfolder of this same folder.
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
        ' A PDF prints only on a printer Mono lists as installed: the CUPS queue .ci/run makes.
        Config.PrinterName = "S25Printer"
        ' The billing date is set to today, the same date FileName puts into the expected file
        ' names.
        Config.BillingDate = Date.Today
        Config.MeterType = 0
        Config.ShowShortCutKey = False
        ' The VOID mark lies beside EnergyTrac.exe; the voids read it from the host program's folder.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Void.JPG"), Path.Combine(Application.StartupPath, "Void.JPG"), True)
    End Sub

    ''' <summary>The program's settings (Startup.objConfiguration, a Friend module's field).</summary>
    Private Shared ReadOnly Property Config As RenroRia.clsConfiguration
        Get
            ' Startup is not public, so it is reached by reflection: the type is looked up in the
            ' assembly that holds Energy_Trac.Menu, and its shared field is read with a Nothing
            ' target; the field is read anew on every use of Config, and a missing type or field
            ' throws NullReferenceException.
            Return CType(GetType(Energy_Trac.Menu).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing), RenroRia.clsConfiguration)
        End Get
    End Property

    Private Shared Function Ticket() As String
        ' A ticket is "P" plus an eight-digit number from 10000000 to 99999998, since Next's upper
        ' bound is exclusive; for example, P12345678.
        Return "P" & rnd.Next(10000000, 99999999).ToString()
    End Function

    Private Shared Function Query(sql As String, ParamArray values() As Object) As DataTable
        Dim table As New DataTable
        Using conn As New SqlConnection(File.ReadAllText("/EnergyTrac/ETConnectionString.txt")), cmd As New SqlCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                ' AddWithValue infers each parameter's SQL type from its .NET value; for example,
                ' a String is sent as nvarchar.
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            ' Load reads every row before the Using block closes the reader's connection, so the
            ' returned table is usable after the connection is gone.
            table.Load(cmd.ExecuteReader())
        End Using
        Return table
    End Function

    ''' <summary>
    ''' Reads a member of a form by name, public or not; the grid views and bar items are components
    ''' rather than controls, so Controls.Find cannot reach them.
    ''' </summary>
    Private Shared Function Member(Of T)(owner As Object, name As String) As T
        Dim flags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim p = owner.GetType().GetProperty(name, flags)
        ' A property of that name is tried first, then a field; if neither exists, GetField
        ' returns Nothing and the call throws NullReferenceException, and a wrong T throws
        ' InvalidCastException.
        Return CType(If(p IsNot Nothing, p.GetValue(owner), owner.GetType().GetField(name, flags).GetValue(owner)), T)
    End Function

    ''' <summary>
    ''' Opens MenuCustomerInvoice, clicks the button, and hands each newly shown form (the one on
    ''' top) to answer once, outside the timer's tick so that a modal form it opens leaves the timer
    ''' running; the project's message boxes are answered with their first button and their text
    ''' kept. The job's screen (ReceivePayment, InvoiceVoid) is closed once it says it is done.
    ''' </summary>
    Private Shared Function RunMenu(button As String, answer As Action(Of Form)) As List(Of String)
        ' Message-box texts are kept in the order they were answered, which the tests rely on when
        ' they index messages(0) and messages(1).
        Dim messages As New List(Of String)
        ' The tick finds the same form every 100 ms, so seen lets each form be answered once, and
        ' closed lets each finished job screen get a single Close.
        Dim seen As New HashSet(Of Form), closed As New HashSet(Of Form)
        ' The 30-second cutoff counts from here, so it covers the whole run rather than any one
        ' form.
        Dim clock = Stopwatch.StartNew()
        ' A Windows Forms Timer ticks through the UI thread's message loop, so it keeps ticking
        ' inside ShowDialog below and inside any modal loop started later on that thread.
        Using menu As New Energy_Trac.MenuCustomerInvoice, watch As New Timer With {.Interval = 100}
            AddHandler watch.Tick,
                Sub()
                    ' The last visible form in OpenForms is taken as the one on top; hidden forms
                    ' are skipped, and a tick with no visible form does nothing.
                    Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible)
                    If f Is Nothing Then Exit Sub
                    ' A job that stops short of done (an error shown) is closed form by form after 30 seconds.
                    If clock.Elapsed.TotalSeconds > 30 Then f.BeginInvoke(New MethodInvoker(AddressOf f.Close)) : Exit Sub
                    ' The done check comes before the seen check, so a job screen that was already
                    ' handed to answer is still closed once its label changes;
                    ' Controls.Find(...)(0) throws if the label is missing.
                    If (TypeOf f Is Energy_Trac.InvoiceVoid AndAlso f.Controls.Find("lblVoidMessage", True)(0).Text.Contains("complete")) OrElse
                       (TypeOf f Is Energy_Trac.ReceivePayment AndAlso f.Controls.Find("lblTitle", True)(0).Text.Contains("received")) Then
                        ' The form stays visible until it handles the posted Close, so later ticks
                        ' find it again, but closed.Add returns False for them and no second Close
                        ' is posted.
                        If closed.Add(f) Then f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                        Exit Sub
                    End If
                    ' A form already answered is left alone on later ticks, though the 30-second
                    ' cutoff still reaches it.
                    If Not seen.Add(f) Then Exit Sub
                    ' This MessageBox is the program's own form type, not
                    ' System.Windows.Forms.MessageBox.
                    If TypeOf f Is Energy_Trac.MessageBox Then
                        messages.Add(f.Controls.Find("lblMessage", True)(0).Text)
                        Dim first = DirectCast(f.Controls.Find("btnButton1", True)(0), Button)
                        ' Setting DialogResult on a modal form ends its ShowDialog; a first button
                        ' whose DialogResult is None still closes the box, with OK.
                        f.BeginInvoke(New MethodInvoker(Sub() f.DialogResult = If(first.DialogResult = DialogResult.None, DialogResult.OK, first.DialogResult)))
                    ElseIf f Is menu Then
                        ' The click is posted rather than made in the tick, so any modal form the
                        ' job opens runs its loop from the posted call; menu.Close runs only once
                        ' Click returns, and that ends the ShowDialog below.
                        menu.BeginInvoke(New MethodInvoker(Sub()
                                                               MessageBoxes.Click(menu, button)
                                                               menu.Close()
                                                           End Sub))
                    Else
                        ' Every other form goes to the test's answer, also posted, so a modal form
                        ' that answer opens does not hold up the tick.
                        f.BeginInvoke(New MethodInvoker(Sub() answer(f)))
                    End If
                End Sub
            watch.Start()
            menu.ShowInTaskbar = False
            ' ShowDialog blocks here with its own message loop, which drives the ticks; when the
            ' menu closes, Using disposes the menu and the timer, and the collected texts are
            ' returned.
            menu.ShowDialog()
        End Using
        Return messages
    End Function

    ''' <summary>In the lookup, ticks the ticket's row and presses its button.</summary>
    Private Shared Sub PickInLookup(f As Form, ticket As String)
        ' Every form the job shows is passed here; any form other than the lookup is left as it
        ' is, and the 30-second cutoff closes it if nothing else does.
        If Not TypeOf f Is Energy_Trac.Lookup Then Exit Sub
        Dim view = Member(Of DevExpress.XtraGrid.Views.Grid.GridView)(f, "grvLookup")
        For i As Integer = 0 To view.RowCount - 1
            ' A row matches when any of its columns, converted and trimmed of padding spaces,
            ' equals the ticket; only the first match is ticked and focused.
            If view.GetDataRow(i).ItemArray.Any(Function(v) Trim(Convert.ToString(v)) = ticket) Then
                view.GetDataRow(i)("Select") = True
                view.FocusedRowHandle = i
                Exit For
            End If
        Next
        ' The button is pressed even when no row matched, so the job then runs with nothing
        ' ticked.
        Member(Of DevExpress.XtraBars.BarItem)(f, "btnSelect").PerformClick()
    End Sub

    ''' <summary>
    ''' Writes a valid one-page empty PDF, creating any missing folders first, so the reprint and
    ''' void jobs have a real file to print or move.
    ''' </summary>
    Private Shared Sub MakePdf(path As String)
        Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        Dim doc As New PdfSharp.Pdf.PdfDocument
        doc.AddPage()
        doc.Save(path)
    End Sub

    Private Shared Function Folder(name As String) As String
        ' For example, Folder("Payment") is the Payment folder inside the host program's folder.
        Return Path.Combine(Application.StartupPath, name)
    End Function

    ''' <summary>The document's file name as the jobs file it: ticket_name date.ext, "~" for "/".</summary>
    Private Shared Function FileName(tk As String, ext As String) As String
        ' For ticket P12345678 and ".pdf", the name is the ticket, an underscore, the test
        ' customer's name, a space, then today's short date in the current culture with each slash
        ' made "~" (a slash cannot appear in a file name), then ".pdf".
        Return tk & "_Pat Payer " & Date.Today.ToShortDateString.Replace("/", "~") & ext
    End Function

    Private Function Spooled() As String
        Dim printer = Path.Combine(spool, "S25Printer")
        If Not Directory.Exists(printer) Then Return ""
        ' The text of every spooled file is joined with line feeds; with no spool folder the
        ' result is empty, so the tests' Contains checks fail.
        Return String.Join(vbLf, Directory.GetFiles(printer).Select(Function(p) File.ReadAllText(p)))
    End Function

    ''' <summary>Whether the spool holds a print of exactly the file's bytes.</summary>
    Private Function SpoolHolds(filed As String) As Boolean
        Dim printer = Path.Combine(spool, "S25Printer")
        ' Each spooled file is compared byte for byte with the filed document, so a print that was
        ' regenerated or changed by even one byte does not count.
        Return Directory.Exists(printer) AndAlso Directory.GetFiles(printer).Any(Function(p) File.ReadAllBytes(p).SequenceEqual(File.ReadAllBytes(filed)))
    End Function

    Private Shared Sub AddCustomer(id As String)
        ' INSERT IGNORE leaves the shared P19 location and P9 terms rows alone when an earlier
        ' test already made them.
        StandIn.Execute("INSERT IGNORE INTO tblMstLocation (bp_no, bpname) VALUES ('P19', 'P19 Department')")
        StandIn.Execute("INSERT IGNORE INTO tblMstTerms (chrTermsCode, chrDescription) VALUES ('P9', 'P19 Net 30')")
        ' REPLACE overwrites a row left behind by an earlier run that drew the same random id.
        StandIn.Execute("REPLACE INTO tblMstCustomer (cust_id, lname, fname, addr1, city, state, zip, bldept, terms) VALUES (@p0, 'Payer', 'Pat', '1 Main St', 'Ames', 'IA', '50010', 'P19', 'P9')", id)
        ' 500.25 is the current balance that the receipt test expects to see on the Customer
        ' screen.
        StandIn.Execute("REPLACE INTO tblMstCustomerAR (cust_id, currentbal, d31) VALUES (@p0, 500.25, 100)", id)
    End Sub

    Private Shared Sub RemoveCustomer(id As String)
        ' Receipts first, then the AR row, then the customer; every delete is keyed on this id
        ' only.
        StandIn.Execute("DELETE FROM tblDrvReceipts WHERE patr_no = @p0", id)
        StandIn.Execute("DELETE FROM tblMstCustomerAR WHERE cust_id = @p0", id)
        StandIn.Execute("DELETE FROM tblMstCustomer WHERE cust_id = @p0", id)
    End Sub

    ''' <summary>The customer found in the search and opened; on the Customer screen fill is done.</summary>
    Private Shared Sub FindCustomer(f As Form, cust As String)
        f.Controls.Find("txtFindCustomer", True)(0).Text = cust
        MessageBoxes.Click(f, "btnSearch")
        MessageBoxes.Click(f, "btnSelectCustomer")
    End Sub

    <Fact>
    Public Sub ReceivePaymentRecordsPrintsAndFilesTheReceipt()
        ' Ids are "P19" plus four digits, for example P195555, so there are 9000 possible ids.
        Dim cust As String = "P19" & rnd.Next(1000, 9999).ToString()
        AddCustomer(cust)
        ' The program's last receipt number is saved so that Finally can restore it;
        ' FirstOrDefault gives Nothing instead of throwing when the table has no such row.
        Dim lastRpay As Object = Query("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_rpay'").Rows.Cast(Of DataRow).Select(Function(r) r(0)).FirstOrDefault()
        Dim last As String = Ticket()
        ' The test expects the new receipt to be numbered one past ReceiptID, so it starts from a
        ' random base of its own.
        Config.ReceiptID = last
        ' Substring(1) drops the P and CLng adds one, so P12345678 expects P12345679; the largest
        ' ticket, 99999998, still gives eight digits.
        Dim expected As String = "P" & (CLng(last.Substring(1)) + 1).ToString()
        Dim detail As String = ""
        Try
            RunMenu("btnReceivePayment",
                Sub(f)
                    If TypeOf f Is Energy_Trac.CustomerSearch Then
                        FindCustomer(f, cust)
                    ElseIf TypeOf f Is Energy_Trac.Customer Then
                        ' The detail is read when the Customer screen first appears, before any
                        ' amount is typed.
                        detail = f.Controls.Find("lblDetail", True)(0).Text & f.Controls.Find("lblARSummary", True)(0).Text
                        f.Controls.Find("txtAmount", True)(0).Text = "125.50"
                        f.Controls.Find("txtDiscount", True)(0).Text = "2.50"
                        f.Controls.Find("txtCheckCardNo", True)(0).Text = "4321"
                        ' Payment-type index 1 is expected to be stored as pay_type "2" with the
                        ' description "Check".
                        DirectCast(f.Controls.Find("cboPaymentType", True)(0), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 1
                        ' After Accept, RunMenu closes the payment screen once its title says the
                        ' payment was received.
                        Member(Of DevExpress.XtraBars.BarItem)(f, "btnAccept").PerformClick()
                    End If
                End Sub)

            ' The Customer screen showed the customer's detail and AR.
            Assert.Contains("Pat Payer", detail)
            Assert.Contains("500.25", detail)
            ' The receipt: the payment and the discount, under the next receipt number.
            Dim rows = Query("SELECT rec_type, amount, description, pay_type, loc_no, term_code, chrCheckCardNo, void FROM tblDrvReceipts WHERE ticket_no = @p0 ORDER BY rec_type DESC", expected)
            Assert.Equal(2, rows.Rows.Count)
            ' Amounts are formatted with "0.00", so a stored 125.5 compares as "125.50"; Trim
            ' removes any padding in the description and the check number.
            Assert.Equal({"P", "125.50", "Check", "2", "P19", "P9", "4321"}, {CStr(rows.Rows(0)(0)), CDec(rows.Rows(0)(1)).ToString("0.00"), Trim(CStr(rows.Rows(0)(2))), CStr(rows.Rows(0)(3)), CStr(rows.Rows(0)(4)), CStr(rows.Rows(0)(5)), Trim(CStr(rows.Rows(0)(6)))})
            Assert.Equal({"D", "2.50"}, {CStr(rows.Rows(1)(0)), CDec(rows.Rows(1)(1)).ToString("0.00")})
            Assert.Equal(expected, Trim(CStr(Query("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_rpay'").Rows(0)(0))))
            ' Filed in Payment as Re-print a Receipt reads it, and printed.
            Assert.Single(Directory.GetFiles(Folder("Payment"), FileName(expected, ".pdf")))
            Dim printed = Spooled()
            Assert.Contains(expected, printed)
            Assert.Contains("Pat Payer", printed)
            Assert.Contains("125.50", printed)
            ' 128.00 is the payment plus the discount: 125.50 + 2.50.
            Assert.Contains("128.00", printed)
        Finally
            RemoveCustomer(cust)
            StandIn.Execute("DELETE FROM tblTicketNumbers WHERE chrTicketID = @p0", expected)
            ' With no last_rpay row at the start, whatever value the run wrote is left in place.
            If lastRpay IsNot Nothing Then StandIn.Execute("UPDATE tblMstConfig SET chrParamValue = @p0 WHERE chrID = 'last_rpay'", lastRpay)
            ' The "_*" pattern catches the filed receipt whatever date appears in its name.
            For Each f In Directory.GetFiles(Folder("Payment"), expected & "_*")
                File.Delete(f)
            Next
        End Try
    End Sub

    <Fact>
    Public Sub APaymentWithNoAmountGivesTheMessageAndIsNotAccepted()
        Dim cust As String = "P19" & rnd.Next(1000, 9999).ToString()
        AddCustomer(cust)
        Try
            Dim messages = RunMenu("btnReceivePayment",
                Sub(f)
                    If TypeOf f Is Energy_Trac.CustomerSearch Then
                        FindCustomer(f, cust)
                        ' No payment accepted: the search stays open and is closed, cancelling the payment.
                        MessageBoxes.Click(f, "btnClose")
                    ElseIf TypeOf f Is Energy_Trac.Customer Then
                        ' An empty amount gives the not-a-number message asserted below.
                        f.Controls.Find("txtAmount", True)(0).Text = ""
                        Member(Of DevExpress.XtraBars.BarItem)(f, "btnAccept").PerformClick()
                        Member(Of DevExpress.XtraBars.BarItem)(f, "btnClose").PerformClick()
                    End If
                End Sub)
            ' messages(0) comes from Accept with no amount, and messages(1) from closing the
            ' search with no customer chosen, in that order.
            Assert.Equal("The payment amount is not a number. Please enter the amount received.", messages(0))
            Assert.StartsWith("You have not chosen a customer", messages(1))
            ' No receipt row for the customer shows that nothing was recorded.
            Assert.Equal(0, Query("SELECT * FROM tblDrvReceipts WHERE patr_no = @p0", cust).Rows.Count)
        Finally
            RemoveCustomer(cust)
        End Try
    End Sub

    <Fact>
    Public Sub ReprintAReceiptPrintsItsFileAgain()
        Dim tk As String = Ticket()
        Dim filed As String = Path.Combine(Folder("Payment"), FileName(tk, ".pdf"))
        MakePdf(filed)
        Try
            RunMenu("btnReprintReceivePayment", Sub(f) PickInLookup(f, tk))
            ' Matching bytes show that the filed document was printed as it was, not rebuilt.
            Assert.True(SpoolHolds(filed))
        Finally
            File.Delete(filed)
        End Try
    End Sub

    <Fact>
    Public Sub ReprintAnInvoicePrintsItsFileAgain()
        Dim tk As String = Ticket()
        Dim filed As String = Path.Combine(Folder("Invoice"), FileName(tk, ".pdf"))
        MakePdf(filed)
        Try
            RunMenu("btnReprintInvoice", Sub(f) PickInLookup(f, tk))
            Assert.True(SpoolHolds(filed))
        Finally
            File.Delete(filed)
        End Try
    End Sub

    <Fact>
    Public Sub ReprintADeliveryDocumentPrintsItsFileAgain()
        Dim tk As String = Ticket()
        Dim filed As String = Path.Combine(Folder("DelDoc"), FileName(tk, ".prn"))
        ' The folder is made here because MakePdf, which would create it, is not used for this
        ' plain-text file.
        Directory.CreateDirectory(Folder("DelDoc"))
        ' The text carries the ticket, so this test's print can be found among everything else in
        ' the spool.
        File.WriteAllText(filed, "DELIVERY DOCUMENT " & tk & vbCrLf)
        Try
            RunMenu("btnReprintDeliveryDocument", Sub(f) PickInLookup(f, tk))
            Assert.Contains("DELIVERY DOCUMENT " & tk, Spooled())
        Finally
            File.Delete(filed)
        End Try
    End Sub

    <Fact>
    Public Sub VoidAReceiptMarksItVoidAndStampsItsFileIntoVoid()
        Dim tk As String = Ticket()
        ' The receipt row is inserted without void set; the ticket keeps it apart from other
        ' tests' rows.
        StandIn.Execute("INSERT INTO tblDrvReceipts (ticket_no, patr_no, sdate, amount, description, rec_type) VALUES (@p0, 'P19VOID', NOW(), 40, 'Cash', 'P')", tk)
        MakePdf(Path.Combine(Folder("Payment"), FileName(tk, ".pdf")))
        Try
            RunMenu("btnVoidReceivePayment", Sub(f) PickInLookup(f, tk))

            ' MIN(void) is 1 only when every row for the ticket is voided; with no rows MIN is
            ' NULL and CInt throws.
            Assert.Equal(1, CInt(Query("SELECT MIN(void) FROM tblDrvReceipts WHERE ticket_no = @p0", tk).Rows(0)(0)))
            Assert.False(File.Exists(Path.Combine(Folder("Payment"), FileName(tk, ".pdf"))))
            Assert.True(File.Exists(Path.Combine(Folder("Payment"), "Void", FileName(tk, ".pdf"))))
            ' The file moved into Void must be byte for byte the one that was printed.
            Assert.True(SpoolHolds(Path.Combine(Folder("Payment"), "Void", FileName(tk, ".pdf"))))
        Finally
            StandIn.Execute("DELETE FROM tblDrvReceipts WHERE ticket_no = @p0", tk)
            File.Delete(Path.Combine(Folder("Payment"), "Void", FileName(tk, ".pdf")))
        End Try
    End Sub

    <Fact>
    Public Sub VoidADeliveryDocumentMarksItVoidAndStampsItsFileIntoVoid()
        Dim tk As String = Ticket()
        StandIn.Execute("INSERT INTO tblDrvDelDocHeader (ticket_no, patr_no, sdate) VALUES (@p0, 'P19VOID', NOW())", tk)
        ' Both header and detail rows exist, so the job must void each of them.
        StandIn.Execute("INSERT INTO tblDrvDelDocDetail (ticket_no, patr_no, sdate) VALUES (@p0, 'P19VOID', NOW())", tk)
        MakePdf(Path.Combine(Folder("DelDoc"), FileName(tk, ".pdf")))
        Try
            RunMenu("btnVoidDeliveryDocument", Sub(f) PickInLookup(f, tk))

            Assert.Equal(1, CInt(Query("SELECT MIN(void) FROM tblDrvDelDocHeader WHERE ticket_no = @p0", tk).Rows(0)(0)))
            Assert.Equal(1, CInt(Query("SELECT MIN(void) FROM tblDrvDelDocDetail WHERE ticket_no = @p0", tk).Rows(0)(0)))
            Assert.False(File.Exists(Path.Combine(Folder("DelDoc"), FileName(tk, ".pdf"))))
            Assert.True(File.Exists(Path.Combine(Folder("DelDoc"), "Void", FileName(tk, ".pdf"))))
            Assert.True(SpoolHolds(Path.Combine(Folder("DelDoc"), "Void", FileName(tk, ".pdf"))))
        Finally
            StandIn.Execute("DELETE FROM tblDrvDelDocHeader WHERE ticket_no = @p0", tk)
            StandIn.Execute("DELETE FROM tblDrvDelDocDetail WHERE ticket_no = @p0", tk)
            File.Delete(Path.Combine(Folder("DelDoc"), "Void", FileName(tk, ".pdf")))
        End Try
    End Sub

    <Fact>
    Public Sub VoidAnInvoiceMarksItVoidDropsItsMeterRecordAndStampsItsFile()
        Dim tk As String = Ticket()
        StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, patr_no, sdate) VALUES (@p0, 'P19VOID', NOW())", tk)
        StandIn.Execute("INSERT INTO tblMeterRecord (TicketNo, Type) VALUES (@p0, 'INV')", tk)
        ' The Void folder exists before the run, unlike in the receipt and delivery-document
        ' tests.
        Directory.CreateDirectory(Path.Combine(Folder("Invoice"), "Void"))
        MakePdf(Path.Combine(Folder("Invoice"), FileName(tk, ".pdf")))
        Try
            RunMenu("btnVoidInvoice", Sub(f) PickInLookup(f, tk))

            Assert.Equal(1, CInt(Query("SELECT MIN(void) FROM tblDrvBillingDetail WHERE ticket_no = @p0", tk).Rows(0)(0)))
            ' The meter record must be gone after the job, which is why Finally does not delete
            ' it.
            Assert.Equal(0, CInt(Query("SELECT COUNT(*) FROM tblMeterRecord WHERE TicketNo = @p0", tk).Rows(0)(0)))
            Assert.False(File.Exists(Path.Combine(Folder("Invoice"), FileName(tk, ".pdf"))))
            Assert.True(File.Exists(Path.Combine(Folder("Invoice"), "Void", FileName(tk, ".pdf"))))
            Assert.True(SpoolHolds(Path.Combine(Folder("Invoice"), "Void", FileName(tk, ".pdf"))))
        Finally
            StandIn.Execute("DELETE FROM tblDrvBillingDetail WHERE ticket_no = @p0", tk)
            File.Delete(Path.Combine(Folder("Invoice"), "Void", FileName(tk, ".pdf")))
        End Try
    End Sub

    <Fact>
    Public Sub VoidingAnInvoiceLeavesTheFileOfALongerTicketNumber()
        ' The longer ticket only adds a digit, for example P12345678 and P123456781, so the file
        ' names share the ticket's characters up to that digit.
        Dim tk As String = Ticket(), other As String = tk & "1"
        StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, patr_no, sdate) VALUES (@p0, 'P19VOID', NOW())", tk)
        Directory.CreateDirectory(Path.Combine(Folder("Invoice"), "Void"))
        MakePdf(Path.Combine(Folder("Invoice"), FileName(tk, ".pdf")))
        MakePdf(Path.Combine(Folder("Invoice"), FileName(other, ".pdf")))
        Try
            RunMenu("btnVoidInvoice", Sub(f) PickInLookup(f, tk))

            Assert.True(File.Exists(Path.Combine(Folder("Invoice"), "Void", FileName(tk, ".pdf"))))
            ' The longer ticket's file must stay in the Invoice folder and must not be moved into
            ' Void.
            Assert.True(File.Exists(Path.Combine(Folder("Invoice"), FileName(other, ".pdf"))))
            Assert.False(File.Exists(Path.Combine(Folder("Invoice"), "Void", FileName(other, ".pdf"))))
        Finally
            StandIn.Execute("DELETE FROM tblDrvBillingDetail WHERE ticket_no = @p0", tk)
            File.Delete(Path.Combine(Folder("Invoice"), "Void", FileName(tk, ".pdf")))
            File.Delete(Path.Combine(Folder("Invoice"), FileName(other, ".pdf")))
            File.Delete(Path.Combine(Folder("Invoice"), "Void", FileName(other, ".pdf")))
        End Try
    End Sub

    <Fact>
    Public Sub AVoidedReceiptIsNoLongerListedToVoid()
        Dim tk As String = Ticket()
        ' The row is inserted already voided, so no job has to run before the list is read.
        StandIn.Execute("INSERT INTO tblDrvReceipts (ticket_no, patr_no, sdate, amount, description, rec_type, void) VALUES (@p0, 'P19VOID', NOW(), 40, 'Cash', 'P', 1)", tk)
        Try
            Dim ds As New DataSet, msg As String = ""
            ' GetVoidReceiptsList fills the DataSet's tblReceiptList table and returns True on
            ' success.
            Assert.True(New RenroRia.clsInvoice().GetVoidReceiptsList(ds, msg))
            ' ticket_no is trimmed before comparing, the same way PickInLookup trims its values.
            Assert.DoesNotContain(ds.Tables("tblReceiptList").Rows.Cast(Of DataRow), Function(r) Trim(CStr(r("ticket_no"))) = tk)
        Finally
            StandIn.Execute("DELETE FROM tblDrvReceipts WHERE ticket_no = @p0", tk)
        End Try
    End Sub
End Class
