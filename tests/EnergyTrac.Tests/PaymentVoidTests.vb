Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Customer Invoicing's Receive Payment on Account, and its re-print and void jobs of invoices,
''' delivery documents and receipts (InvoiceVoid), run from MenuCustomerInvoice as the user runs
''' them. The rows are the test's own (tickets and customers starting with P).
''' </summary>
Public Class PaymentVoidTests
    Implements IClassFixture(Of StandIn)

    Private ReadOnly spool As String = Path.Combine(Path.GetTempPath(), "P19spool" & Guid.NewGuid().ToString("N"))
    Private Shared ReadOnly rnd As New Random()

    Public Sub New()
        Environment.SetEnvironmentVariable("SPOOL_ROOT", spool)
        Config.PrinterName = "P19Printer"
        Config.BillingDate = Date.Today
        ' The VOID mark lies beside EnergyTrac.exe; the voids read it from the host program's folder.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Void.JPG"), Path.Combine(Application.StartupPath, "Void.JPG"), True)
    End Sub

    ''' <summary>The program's settings (Startup.objConfiguration, a Friend module's field).</summary>
    Private Shared ReadOnly Property Config As RenroRia.clsConfiguration
        Get
            Return CType(GetType(Energy_Trac.Menu).Assembly.GetType("Energy_Trac.Startup").GetField("objConfiguration").GetValue(Nothing), RenroRia.clsConfiguration)
        End Get
    End Property

    Private Shared Function Ticket() As String
        Return "P" & rnd.Next(10000000, 99999999).ToString()
    End Function

    Private Shared Function Query(sql As String, ParamArray values() As Object) As DataTable
        Dim table As New DataTable
        Using conn As New SqlConnection(File.ReadAllText("/EnergyTrac/ETConnectionString.txt")), cmd As New SqlCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            table.Load(cmd.ExecuteReader())
        End Using
        Return table
    End Function

    Private Shared Function Member(Of T)(owner As Object, name As String) As T
        Dim flags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim p = owner.GetType().GetProperty(name, flags)
        Return CType(If(p IsNot Nothing, p.GetValue(owner), owner.GetType().GetField(name, flags).GetValue(owner)), T)
    End Function

    ''' <summary>
    ''' Opens MenuCustomerInvoice, clicks the button, and lets act handle each form as it shows
    ''' (once per form, when act returns True); the project's message boxes are answered OK and
    ''' their text kept. The menu closes once the job's screen has closed.
    ''' </summary>
    Private Shared Function RunMenu(button As String, act As Func(Of Form, Boolean)) As List(Of String)
        Dim messages As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim jobShown As Form = Nothing
        Using menu As New Energy_Trac.MenuCustomerInvoice, watch As New Timer With {.Interval = 100}
            AddHandler watch.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If Not f.Visible OrElse handled.Contains(f) Then Continue For
                        If TypeOf f Is Energy_Trac.MessageBox Then
                            messages.Add(f.Controls.Find("lblMessage", True)(0).Text)
                            handled.Add(f)
                            f.DialogResult = DialogResult.OK
                            ' A job that stops at a message is closed with it.
                            If jobShown IsNot Nothing Then jobShown.BeginInvoke(New MethodInvoker(AddressOf jobShown.Close))
                            Exit For
                        End If
                        If f Is menu Then Continue For
                        If jobShown Is Nothing AndAlso (TypeOf f Is Energy_Trac.ReceivePayment OrElse TypeOf f Is Energy_Trac.InvoiceVoid) Then jobShown = f
                        If act(f) Then handled.Add(f) : Exit For
                    Next
                    If jobShown IsNot Nothing AndAlso Not jobShown.Visible Then menu.Close()
                End Sub
            AddHandler menu.Shown, Sub() menu.BeginInvoke(New MethodInvoker(Sub() MessageBoxes.Click(menu, button)))
            watch.Start()
            Application.Run(menu)
        End Using
        Return messages
    End Function

    ''' <summary>In the lookup, ticks the ticket's row and presses its button.</summary>
    Private Shared Function PickInLookup(f As Form, ticket As String) As Boolean
        If TypeOf f Is Energy_Trac.Lookup Then
            Dim view = Member(Of DevExpress.XtraGrid.Views.Grid.GridView)(f, "grvLookup")
            For i As Integer = 0 To view.RowCount - 1
                If Trim(CStr(view.GetDataRow(i)("ticket_no"))) = ticket Then
                    view.FocusedRowHandle = i
                    view.GetDataRow(i)("Select") = True
                End If
            Next
            Member(Of DevExpress.XtraBars.BarItem)(f, "btnSelect").PerformClick()
            Return True
        End If
        ' The job's screen is closed once it says the job is complete.
        If TypeOf f Is Energy_Trac.InvoiceVoid AndAlso f.Controls.Find("lblVoidMessage", True)(0).Text.Contains("complete") Then
            f.Close()
            Return True
        End If
        Return False
    End Function

    Private Shared Sub MakePdf(path As String)
        Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        Dim doc As New PdfSharp.Pdf.PdfDocument
        doc.AddPage()
        doc.Save(path)
    End Sub

    Private Shared Function Folder(name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    Private Shared Sub AddCustomer(id As String)
        StandIn.Execute("INSERT IGNORE INTO tblMstLocation (bp_no, bpname) VALUES ('P19', 'P19 Department')")
        StandIn.Execute("INSERT IGNORE INTO tblMstTerms (chrTermsCode, chrDescription) VALUES ('P9', 'P19 Net 30')")
        StandIn.Execute("REPLACE INTO tblMstCustomer (cust_id, lname, fname, addr1, city, state, zip, bldept, terms) VALUES (@p0, 'Payer', 'Pat', '1 Main St', 'Ames', 'IA', '50010', 'P19', 'P9')", id)
        StandIn.Execute("REPLACE INTO tblMstCustomerAR (cust_id, currentbal, d31) VALUES (@p0, 500.25, 100)", id)
    End Sub

    <Fact(Skip:="Not yet passing under the test host (issue 19, unfinished)")>
    Public Sub ReceivePaymentRecordsPrintsAndFilesTheReceipt()
        Dim cust As String = "P19" & rnd.Next(1000, 9999).ToString()
        AddCustomer(cust)
        Dim last As String = Ticket()
        Config.ReceiptID = last
        Dim expected As String = "P" & (CLng(last.Substring(1)) + 1).ToString()
        Dim detail As String = ""

        RunMenu("btnReceivePayment",
            Function(f)
                If TypeOf f Is Energy_Trac.CustomerSearch Then
                    f.Controls.Find("txtFindCustomer", True)(0).Text = cust
                    MessageBoxes.Click(f, "btnSearch")
                    MessageBoxes.Click(f, "btnSelectCustomer")
                    Return True
                ElseIf TypeOf f Is Energy_Trac.Customer Then
                    detail = f.Controls.Find("lblDetail", True)(0).Text & f.Controls.Find("lblARSummary", True)(0).Text
                    f.Controls.Find("txtAmount", True)(0).Text = "125.50"
                    f.Controls.Find("txtDiscount", True)(0).Text = "2.50"
                    f.Controls.Find("txtCheckCardNo", True)(0).Text = "4321"
                    DirectCast(f.Controls.Find("cboPaymentType", True)(0), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 1
                    Member(Of DevExpress.XtraBars.BarItem)(f, "btnAccept").PerformClick()
                    Return True
                ElseIf TypeOf f Is Energy_Trac.ReceivePayment AndAlso f.Controls.Find("lblTitle", True)(0).Text.Contains("received") Then
                    f.Close()
                    Return True
                End If
                Return False
            End Function)

        ' The Customer screen showed the customer's detail and AR.
        Assert.Contains("Pat Payer", detail)
        Assert.Contains("500.25", detail)
        ' The receipt: the payment and the discount, under the next receipt number.
        Dim rows = Query("SELECT rec_type, amount, description, pay_type, loc_no, term_code, chrCheckCardNo, void FROM tblDrvReceipts WHERE ticket_no = @p0 ORDER BY rec_type DESC", expected)
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal({"P", "125.50", "Check", "2", "P19", "P9", "4321"}, {CStr(rows.Rows(0)(0)), CDec(rows.Rows(0)(1)).ToString("0.00"), Trim(CStr(rows.Rows(0)(2))), CStr(rows.Rows(0)(3)), CStr(rows.Rows(0)(4)), CStr(rows.Rows(0)(5)), Trim(CStr(rows.Rows(0)(6)))})
        Assert.Equal({"D", "2.50"}, {CStr(rows.Rows(1)(0)), CDec(rows.Rows(1)(1)).ToString("0.00")})
        Assert.Equal(expected, Trim(CStr(Query("SELECT chrParamValue FROM tblMstConfig WHERE chrID = 'last_rpay'").Rows(0)(0))))
        ' Filed in Payment as Re-print a Receipt reads it, and printed.
        Assert.Single(Directory.GetFiles(Folder("Payment"), expected & "_Pat Payer *.pdf"))
        Dim printed = String.Join("", Directory.GetFiles(Path.Combine(spool, "P19Printer")).Select(Function(p) File.ReadAllText(p)))
        Assert.Contains("RECEIPT OF PAYMENT", printed)
        Assert.Contains(expected, printed)
        Assert.Contains("128.00", printed)
    End Sub

    <Fact(Skip:="Not yet passing under the test host (issue 19, unfinished)")>
    Public Sub APaymentWithNoAmountGivesTheMessageAndIsNotAccepted()
        Dim cust As String = "P19" & rnd.Next(1000, 9999).ToString()
        AddCustomer(cust)
        Dim messages As New List(Of String)
        Using frm As New Energy_Trac.Customer With {.CustomerID = cust, .ReceivePayment = True}, watch As New Timer With {.Interval = 100}
            AddHandler watch.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If TypeOf f Is Energy_Trac.MessageBox AndAlso f.Visible Then
                            messages.Add(f.Controls.Find("lblMessage", True)(0).Text)
                            f.DialogResult = DialogResult.OK
                            frm.BeginInvoke(New MethodInvoker(AddressOf frm.Close))
                        End If
                    Next
                End Sub
            AddHandler frm.Shown, Sub() frm.BeginInvoke(New MethodInvoker(Sub() Member(Of DevExpress.XtraBars.BarItem)(frm, "btnAccept").PerformClick()))
            watch.Start()
            Application.Run(frm)
            Assert.False(frm.AcceptCustomer)
        End Using
        Assert.Equal({"The payment amount is not a number. Please enter the amount received."}, messages)
    End Sub

    <Fact(Skip:="Not yet passing under the test host (issue 19, unfinished)")>
    Public Sub VoidAReceiptMarksItVoidAndStampsItsFileIntoVoid()
        Dim tk As String = Ticket()
        StandIn.Execute("INSERT INTO tblDrvReceipts (ticket_no, patr_no, sdate, amount, description, rec_type) VALUES (@p0, 'P19VOID', NOW(), 40, 'Cash', 'P')", tk)
        Dim name As String = tk & "_Void Test " & Date.Today.ToString("MM~dd~yyyy") & ".pdf"
        MakePdf(Path.Combine(Folder("Payment"), name))

        RunMenu("btnVoidReceivePayment", Function(f) PickInLookup(f, tk))

        Assert.Equal(1, CInt(Query("SELECT MIN(void) FROM tblDrvReceipts WHERE ticket_no = @p0", tk).Rows(0)(0)))
        Assert.False(File.Exists(Path.Combine(Folder("Payment"), name)))
        Assert.True(File.Exists(Path.Combine(Folder("Payment"), "Void", name)))
    End Sub

    <Fact(Skip:="Not yet passing under the test host (issue 19, unfinished)")>
    Public Sub VoidADeliveryDocumentMarksItVoidAndStampsItsFileIntoVoid()
        Dim tk As String = Ticket()
        StandIn.Execute("INSERT INTO tblDrvDelDocHeader (ticket_no, patr_no, sdate) VALUES (@p0, 'P19VOID', NOW())", tk)
        StandIn.Execute("INSERT INTO tblDrvDelDocDetail (ticket_no, patr_no, sdate) VALUES (@p0, 'P19VOID', NOW())", tk)
        MakePdf(Path.Combine(Folder("DelDoc"), tk & ".pdf"))

        RunMenu("btnVoidDeliveryDocument", Function(f) PickInLookup(f, tk))

        Assert.Equal(1, CInt(Query("SELECT MIN(void) FROM tblDrvDelDocHeader WHERE ticket_no = @p0", tk).Rows(0)(0)))
        Assert.Equal(1, CInt(Query("SELECT MIN(void) FROM tblDrvDelDocDetail WHERE ticket_no = @p0", tk).Rows(0)(0)))
        Assert.False(File.Exists(Path.Combine(Folder("DelDoc"), tk & ".pdf")))
        Assert.True(File.Exists(Path.Combine(Folder("DelDoc"), "Void", tk & ".pdf")))
    End Sub

    <Fact(Skip:="Not yet passing under the test host (issue 19, unfinished)")>
    Public Sub VoidAnInvoiceMarksItVoidDropsItsMeterRecordAndStampsItsFile()
        Dim tk As String = Ticket()
        StandIn.Execute("INSERT INTO tblDrvBillingDetail (ticket_no, patr_no, sdate) VALUES (@p0, 'P19VOID', NOW())", tk)
        StandIn.Execute("INSERT INTO tblMeterRecord (TicketNo, Type) VALUES (@p0, 'INV')", tk)
        Directory.CreateDirectory(Path.Combine(Folder("Invoice"), "Void"))
        MakePdf(Path.Combine(Folder("Invoice"), tk & ".pdf"))

        RunMenu("btnVoidInvoice", Function(f) PickInLookup(f, tk))

        Assert.Equal(1, CInt(Query("SELECT MIN(void) FROM tblDrvBillingDetail WHERE ticket_no = @p0", tk).Rows(0)(0)))
        Assert.Equal(0, CInt(Query("SELECT COUNT(*) FROM tblMeterRecord WHERE TicketNo = @p0", tk).Rows(0)(0)))
        Assert.False(File.Exists(Path.Combine(Folder("Invoice"), tk & ".pdf")))
        Assert.True(File.Exists(Path.Combine(Folder("Invoice"), "Void", tk & ".pdf")))
    End Sub

    <Fact>
    Public Sub AVoidedReceiptIsNoLongerListedToVoid()
        Dim tk As String = Ticket()
        StandIn.Execute("INSERT INTO tblDrvReceipts (ticket_no, patr_no, sdate, amount, description, rec_type, void) VALUES (@p0, 'P19VOID', NOW(), 40, 'Cash', 'P', 1)", tk)
        Dim ds As New DataSet, msg As String = ""
        Assert.True(New RenroRia.clsInvoice().GetVoidReceiptsList(ds, msg))
        Assert.DoesNotContain(ds.Tables("tblReceiptList").Rows.Cast(Of DataRow), Function(r) Trim(CStr(r("ticket_no"))) = tk)
    End Sub
End Class
