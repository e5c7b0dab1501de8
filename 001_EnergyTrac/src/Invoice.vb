Imports RenroRia

''' <summary>
''' Invoicing of a customer, opened from the menu's Tickets button, the customer invoicing menu,
''' the customer search and the customer route. The customer is the route's (RouteDirect) or the
''' one chosen in the customer search; each item added is priced, taxed and discounted for that
''' customer, and Save/Print writes the invoice lines, its tax and discount lines, the truck's
''' inventory and the ticket number, then prints and files the invoice.
''' </summary>
Public Class Invoice

    Public Shared fileStream As IO.FileStream
    Public Shared streamWriter As IO.StreamWriter
    Private objclsInvoice As New clsInvoice
    Private dsInvoice As New DataSet
    Private dsItems As New DataSet
    Private strErrmsg As String = String.Empty
    Private strCustomerID As String = String.Empty
    Private strCustomerName As String = String.Empty
    Private strCustomerTax As String = String.Empty
    Private strStatusCode As String = String.Empty
    Private strTankID As String = String.Empty
    Private strSalesTaxID As String = String.Empty
    Private strSalesTaxAcct As String = String.Empty
    Private dblSalesTaxRate As Double
    Private blnRoute As Boolean
    Private strTicketID As String = String.Empty
    Private dblSubTotal As Double
    Private dblSalesTaxOn As Double
    Private dblSalesTax As Double
    Private dblDiscount As Double
    Private dblTotal As Double

    Private Sub Invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CreateInvoiceTable()
            LoadItems()
            ' The route hands its customer on through RouteDirectCustomer; any other caller leaves
            ' the choice to the customer search.
            blnRoute = objConfiguration.RouteDirect
            If blnRoute Then
                objConfiguration.RouteDirect = False
                strCustomerID = Trim(objConfiguration.RouteDirectCustomer)
            Else
                ' The search opened with "InvoiceCustomer" opens an Invoice itself, so the name is
                ' cleared before this form asks for its customer.
                If objConfiguration.EditFormName = "InvoiceCustomer" Then objConfiguration.EditFormName = ""
                objConfiguration.ListItemSelected = False
                Dim objSearch As New CustomerSearch
                objSearch.IsFromInvoice = True
                objSearch.ShowDialog()
                If objConfiguration.ListItemSelected Then strCustomerID = Trim(objConfiguration.ListReturnValue)
            End If
            If strCustomerID = "" Then
                MessageBox.Show("You have not selected a customer.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                Exit Sub
            End If
            LoadCustomer()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Invoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub Invoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If objConfiguration.ShowShortCutKey = True Then
            Select Case e.KeyCode
                Case Keys.F2
                    btnSave.PerformClick()
                Case Keys.F6
                    btnAdd.PerformClick()
                Case Keys.Escape
                    btnClose.PerformClick()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The customer's name, status, credit, balance, tax status and state, and the sales tax of
    ''' that state (the last one used when it is of the state).
    ''' </summary>
    Private Sub LoadCustomer()
        Dim dblCredit As Double
        Dim strLien As String = ""
        Dim decBalance As Decimal
        Dim decOver90 As Decimal
        Dim strState As String = ""
        If Not objclsInvoice.GetCustomerName(strCustomerID, strCustomerName, strErrmsg) Then Throw New Exception(strErrmsg)
        If strCustomerName = "" Then strCustomerName = Trim(objConfiguration.ListReturnText)
        If Not objclsInvoice.GetCustomerStatusCode(strStatusCode, strCustomerID, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetCustomerCashOnlyStatus(strCustomerID, dblCredit, strLien, dsInvoice, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetCustomerARBalance(strCustomerID, decBalance, decOver90, dsInvoice, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetCustomerTaxStatus(strCustomerID, strCustomerTax, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetCustomerStateName(strCustomerID, strState, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetSalesTaxList(dsInvoice, strErrmsg) Then Throw New Exception(strErrmsg)
        For Each drTax As DataRow In dsInvoice.Tables("tblSalesTax").Rows
            If Trim(drTax("chrState").ToString) = strState AndAlso (strSalesTaxID = "" OrElse Trim(drTax("chrSalesTaxID").ToString) = Trim(objConfiguration.LastUsedSalesTax)) Then
                strSalesTaxID = Trim(drTax("chrSalesTaxID").ToString)
                strSalesTaxAcct = Trim(drTax("chrAcct").ToString)
                dblSalesTaxRate = Val(drTax("decRate").ToString)
                objConfiguration.StateName = Trim(drTax("chrStateName").ToString)
            End If
        Next
        Dim strCashOnly As String = ""
        If dsInvoice.Tables("CustomerList").Rows.Count > 0 Then strCashOnly = Trim(dsInvoice.Tables("CustomerList").Rows(0)("cshonl").ToString)
        lblCustomer.Text = "Customer : " & strCustomerID & Space(1) & strCustomerName & IIf(strCashOnly = "Y", "   (Cash only)", "") & _
            "   Balance: " & Format(decBalance, "0.00") & "   Credit limit: " & Format(dblCredit, "0.00")
    End Sub

    Private Sub LoadItems()
        If Not objclsInvoice.GetItems(objConfiguration.DriverID, objConfiguration.LowestFuelID, "None", dsItems, strErrmsg) Then Throw New Exception(strErrmsg)
        cboItem.Properties.Items.Clear()
        For Each drItem As DataRow In dsItems.Tables("tblGetItems").Rows
            cboItem.Properties.Items.Add(drItem("Display-Item Description").ToString)
        Next
    End Sub

    Private Sub CreateInvoiceTable()
        Dim tblInvoice As New DataTable("tblInvoice")
        For Each strColumn As String In New String() {"ItemID", "ItemDesc", "UOM", "Terms", "Legend", "DiscountDesc"}
            tblInvoice.Columns.Add(strColumn, GetType(String))
        Next
        For Each strColumn As String In New String() {"Quantity", "UnitPrice", "Amount", "DiscountPU", "DiscountAmount", "AmountTaxed"}
            tblInvoice.Columns.Add(strColumn, GetType(Double))
        Next
        dsInvoice.Tables.Add(tblInvoice)
        grdItemList.DataSource = tblInvoice
    End Sub

    ''' <summary>
    ''' Adds the chosen item for the quantity entered: its price for the customer, whether it is
    ''' taxed (item taxable and customer not exempt), and its discount (the item's first discount
    ''' whose minimum quantity the line reaches, per unit).
    ''' </summary>
    Private Sub btnAdd_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAdd.ItemClick
        Dim strPrice As String = ""
        Dim strLien As String = ""
        Dim strTerms As String = ""
        Dim strTaxable As String = ""
        Dim dsDiscount As New DataSet
        Try
            If cboItem.SelectedIndex < 0 Then
                MessageBox.Show("Please select an item.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                cboItem.Focus()
                Exit Sub
            End If
            If Not IsNumeric(txtQuantity.Text) Then
                MessageBox.Show("The quantity is not a number. If there is no amount required, enter a zero. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtQuantity.Focus()
                Exit Sub
            End If
            Dim drItem As DataRow = dsItems.Tables("tblGetItems").Rows(cboItem.SelectedIndex)
            Dim strItemID As String = Trim(drItem("initm").ToString)
            Dim dblQuantity As Double = CDbl(txtQuantity.Text)
            If Not objclsInvoice.GetItemPrice(objConfiguration.DriverID, strCustomerID, strItemID, False, strPrice, strLien, strTerms, False, strTaxable, strErrmsg) Then Throw New Exception(strErrmsg)
            If Not objclsInvoice.GetItemTaxableValue(objConfiguration.DriverID, strItemID, strTaxable, strErrmsg) Then Throw New Exception(strErrmsg)
            If Not objclsInvoice.GetItemDiscounts(objConfiguration.DriverID, strItemID, dsDiscount, strErrmsg) Then Throw New Exception(strErrmsg)
            Dim drLine As DataRow = dsInvoice.Tables("tblInvoice").NewRow
            drLine("ItemID") = strItemID
            drLine("ItemDesc") = Trim(drItem("indesc").ToString)
            drLine("UOM") = Trim(drItem("uom").ToString)
            drLine("Terms") = Trim(strTerms)
            drLine("Quantity") = dblQuantity
            drLine("UnitPrice") = Val(strPrice)
            drLine("Amount") = Math.Round(dblQuantity * Val(strPrice), 2, MidpointRounding.AwayFromZero)
            drLine("DiscountDesc") = ""
            drLine("DiscountPU") = 0
            drLine("DiscountAmount") = 0
            For Each drDiscount As DataRow In dsDiscount.Tables("tblDiscounts").Rows
                If dblQuantity >= Val(drDiscount("dsqty").ToString) Then
                    drLine("DiscountDesc") = Trim(drDiscount("dsdesc").ToString)
                    drLine("DiscountPU") = Val(drDiscount("dsamt").ToString)
                    drLine("DiscountAmount") = -Math.Round(dblQuantity * Val(drDiscount("dsamt").ToString), 2, MidpointRounding.AwayFromZero)
                    Exit For
                End If
            Next
            ' A taxed line is taxed on its amount less its discount.
            If Trim(strTaxable) = "Y" And Trim(strCustomerTax) <> "N" Then
                drLine("Legend") = "T"
                drLine("AmountTaxed") = drLine("Amount") + drLine("DiscountAmount")
            Else
                drLine("Legend") = ""
                drLine("AmountTaxed") = 0
            End If
            dsInvoice.Tables("tblInvoice").Rows.Add(drLine)
            ComputeTotals()
            cboItem.SelectedIndex = -1
            txtQuantity.Text = ""
        Catch ex As Exception
            MessageBox.Show("There was an error adding item. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Invoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        If dsInvoice.Tables("tblInvoice").Rows.Count > 0 Then
            dsInvoice.Tables("tblInvoice").Rows.RemoveAt(dsInvoice.Tables("tblInvoice").Rows.Count - 1)
            ComputeTotals()
        End If
    End Sub

    ''' <summary>
    ''' Sub total of the lines, the discounts, the sales tax (rate in percent) on the taxed amounts,
    ''' and the invoice total.
    ''' </summary>
    Private Sub ComputeTotals()
        dblSubTotal = 0 : dblDiscount = 0 : dblSalesTaxOn = 0
        For Each drLine As DataRow In dsInvoice.Tables("tblInvoice").Rows
            dblSubTotal += drLine("Amount")
            dblDiscount += drLine("DiscountAmount")
            dblSalesTaxOn += drLine("AmountTaxed")
        Next
        dblSalesTax = Math.Round(dblSalesTaxOn * dblSalesTaxRate / 100, 2, MidpointRounding.AwayFromZero)
        dblTotal = Math.Round(dblSubTotal + dblDiscount + dblSalesTax, 2)
        lblTotals.Text = "Sub Total: " & Format(dblSubTotal, "0.00") & "   Discount: " & Format(dblDiscount, "0.00") & _
            "   Sales Tax On: " & Format(dblSalesTaxOn, "0.00") & "   Sales Tax: " & Format(dblSalesTax, "0.00") & "   Invoice Total: " & Format(dblTotal, "0.00")
    End Sub

    ''' <summary>
    ''' The next invoice number: the last one's 4-character prefix and its 5-digit counter plus one
    ''' (a shorter number is first padded with zeros to 9 characters).
    ''' </summary>
    Private Function CheckLastTicketNumber() As String
        Dim strLast As String = Trim(objConfiguration.InvoiceID).PadLeft(9, "0"c)
        If Mid$(strLast, 5, 5) = "99999" Then Return Mid$(strLast, 1, 4) & "00000"
        Return Mid$(strLast, 1, 4) & Format(CInt(Mid$(strLast, 5, 5)) + 1, "00000")
    End Function

    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Dim blnOverCredit As Boolean
        Try
            If dsInvoice.Tables("tblInvoice").Rows.Count = 0 Then
                MessageBox.Show("There are no items on this invoice.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If Not objclsInvoice.CheckCreditLimit(strCustomerID, dblTotal, blnOverCredit, strErrmsg) Then Throw New Exception(strErrmsg)
            objConfiguration.CreditMessage = ""
            If blnOverCredit Then
                If MessageBox.Show("This customer is over the credit limit. Do you want to continue?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then Exit Sub
                If objConfiguration.PrintCreditMessage = "Y" Then objConfiguration.CreditMessage = "*** OVER CREDIT LIMIT ***"
            End If
            If MessageBox.Show("Is this information correct?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            strTicketID = CheckLastTicketNumber()
            UpdateData()
            PrintInvoice()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error saving the invoice. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Invoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The invoice's lines, discount lines and sales tax line, the sold inventory, the ticket
    ''' number, the last used sales tax, the comment and, for a route customer, the route stop.
    ''' </summary>
    Private Sub UpdateData()
        Dim strDriverID As String = objConfiguration.DriverID
        Dim dtBillingDate As Date = objConfiguration.BillingDate
        For Each drLine As DataRow In dsInvoice.Tables("tblInvoice").Rows
            If Not objclsInvoice.InsertInvoiceDetail(strTicketID, strCustomerID, strTankID, dtBillingDate, drLine("Amount"), drLine("Quantity"), drLine("UnitPrice"), drLine("UOM"), drLine("ItemDesc"), _
                0, "I", strDriverID, "", drLine("DiscountPU"), drLine("Terms"), "", drLine("ItemID"), "", drLine("DiscountDesc"), drLine("DiscountPU"), drLine("DiscountAmount"), "", 0, 0, "", 0, 0, _
                0, "", "", "D", drLine("Legend"), "", 0, False, False, "", strSalesTaxAcct, drLine("AmountTaxed"), strSalesTaxID, "", 0, strStatusCode, Trim(txtComment.Text), dblSalesTaxRate, "", strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
            If drLine("DiscountAmount") <> 0 Then
                If Not objclsInvoice.InsertCashDiscount(strTicketID, strCustomerID, strTankID, dtBillingDate, drLine("DiscountAmount"), drLine("Quantity"), drLine("DiscountPU"), drLine("UOM"), drLine("DiscountDesc"), _
                    0, "D", strDriverID, "", drLine("DiscountPU"), drLine("Terms"), "", drLine("ItemID"), "", drLine("DiscountDesc"), drLine("DiscountPU"), drLine("DiscountAmount"), "", 0, 0, "", 0, 0, _
                    0, "", "", "D", "", "", 0, False, False, "", "", 0, "", "", 0, strStatusCode, "", "", strErrmsg) Then
                    Throw New Exception(strErrmsg)
                End If
            End If
            If Not objclsInvoice.UpdateSoldInventory(strDriverID, drLine("ItemID"), drLine("Quantity"), strErrmsg) Then Throw New Exception(strErrmsg)
        Next
        If dblSalesTax <> 0 Then
            If Not objclsInvoice.InsertSalesTax(strTicketID, strCustomerID, strTankID, dtBillingDate, dblSalesTax, dblSalesTaxOn, dblSalesTaxRate, "", objConfiguration.StateName & " Sales Tax", _
                0, "T", strDriverID, "", 0, "", "", "", "", "", 0, 0, "", 0, 0, "", 0, 0, _
                0, "", "", "T", "", "", 0, False, False, "", strSalesTaxAcct, dblSalesTaxOn, strSalesTaxID, "", 0, strStatusCode, "", dblSalesTaxRate, "", strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        End If
        If Trim(txtComment.Text) <> "" Then
            If Not objclsInvoice.InsertInvoiceComment(strTicketID, "INV", Trim(txtComment.Text), strErrmsg) Then Throw New Exception(strErrmsg)
            If Not objclsInvoice.UpdateTicketCommentType("INV", strTicketID, strErrmsg) Then Throw New Exception(strErrmsg)
        End If
        If Not objclsInvoice.UpdateTicketNumber(strTicketID, "Invoice", strErrmsg) Then Throw New Exception(strErrmsg)
        objConfiguration.InvoiceID = strTicketID
        If strSalesTaxID <> "" Then
            If Not objclsInvoice.UpdateLastUsedSalesTax(strSalesTaxID, strErrmsg) Then Throw New Exception(strErrmsg)
            objConfiguration.LastUsedSalesTax = strSalesTaxID
        End If
        If blnRoute Then
            If Not objclsInvoice.DeleteFromRouteTable(strCustomerID, strTankID, strErrmsg) Then Throw New Exception(strErrmsg)
        End If
    End Sub

    ''' <summary>
    ''' Prints the invoice (XtraReport4) as many times as No_of_Copies_Invoice says and files it in
    ''' Invoice\ as "ticket_customer billing date.pdf", the name the reprint and void jobs read.
    ''' </summary>
    Private Sub PrintInvoice()
        Dim strFileName As String
        If Not System.IO.Directory.Exists(Application.StartupPath & "\Invoice") Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\Invoice")
        End If
        strFileName = objConfiguration.ValidateFileName(strTicketID & "_" & strCustomerName & Space(1) & Replace(objConfiguration.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text))
        objConfiguration.InvoiceName = "INVOICE"
        If objConfiguration.DevExpressReports = "Y" Then
            Dim rpt As New XtraReport4(objConfiguration.DriverID, objConfiguration.DriverName, strTicketID, "INV", objConfiguration.prptCoopName, objConfiguration.prptCoopAdr1, objConfiguration.prptCoopAdr2, _
                Format(Now, "HH:mm"), strCustomerID, dblSubTotal, dblSalesTaxOn, dblSalesTax, dblTotal, objConfiguration.ShowTanksOnInvoice = "Y", strTicketID, "")
            rpt.ExportToPdf(Application.StartupPath & "\Invoice\" & strFileName & ".pdf")
            rpt.ShowPrintStatusDialog = False
            For i As Integer = 2 To CInt(Val(objConfiguration.NoOfCopyInvoice))
                rpt.Print(objConfiguration.PrinterName)
            Next
            rpt.Print(objConfiguration.PrinterName)
            rpt.Dispose()
        Else
            ' The text ticket: heading, customer, one line per item, totals.
            Dim objWriter As New IO.StreamWriter(Application.StartupPath & "\invoice.prn")
            objWriter.WriteLine(objConfiguration.prptCoopName)
            objWriter.WriteLine("Invoice #: " & strTicketID & "   Date: " & objConfiguration.BillingDate.ToShortDateString)
            objWriter.WriteLine("Customer : " & strCustomerID & Space(1) & strCustomerName)
            For Each drLine As DataRow In dsInvoice.Tables("tblInvoice").Rows
                objWriter.WriteLine(drLine("ItemID").ToString.PadRight(10) & drLine("ItemDesc").ToString.PadRight(26) & Format(drLine("Quantity"), "0.00").PadLeft(10) & _
                    Format(drLine("UnitPrice"), "0.0000").PadLeft(10) & Format(drLine("Amount"), "0.00").PadLeft(12) & Space(1) & drLine("Legend"))
                If drLine("DiscountAmount") <> 0 Then objWriter.WriteLine(Space(10) & drLine("DiscountDesc").ToString.PadRight(56) & Format(drLine("DiscountAmount"), "0.00").PadLeft(12))
            Next
            objWriter.WriteLine(objConfiguration.StateName & " Sales Tax On: " & Format(dblSalesTaxOn, "0.00") & " ..... " & Format(dblSalesTax, "0.00"))
            objWriter.WriteLine("Invoice Total : " & Format(dblTotal, "0.00"))
            If Trim(txtComment.Text) <> "" Then objWriter.WriteLine(Trim(txtComment.Text))
            objWriter.Close()
            For i As Integer = 1 To Math.Max(1, CInt(Val(objConfiguration.NoOfCopyInvoice)))
                clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, Application.StartupPath & "\invoice.prn")
            Next
            objConfiguration.PrintArchive(Application.StartupPath & "\invoice.prn", "RE-PRINT", "Invoice", strFileName)
        End If
    End Sub

    Private Sub btnComment_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnComment.ItemClick
        txtComment.Focus()
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Public Sub WriteLog(ByVal strComments As String)
        Try
            If System.IO.Directory.Exists(Application.StartupPath + "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            fileStream = New System.IO.FileStream(Application.StartupPath + "\ETLogs\ETLogs-" + Replace(Now.ToShortDateString().Trim(), "/", "_") + ".log", System.IO.FileMode.Append, System.IO.FileAccess.Write)
            streamWriter = New System.IO.StreamWriter(fileStream)
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim trace As New System.Diagnostics.StackTrace(ex1, True)
            Return Convert.ToString(trace.GetFrame(trace.FrameCount - 1).GetFileLineNumber())
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function
End Class
