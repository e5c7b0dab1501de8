Imports RenroRia

''' <summary>
''' Invoicing of a customer, opened from the menu's Tickets button, the customer invoicing menu,
''' the customer search and the customer route. The customer is the route's (RouteDirect) or the
''' one chosen in the customer search; each item added is priced, taxed and discounted for that
''' customer, and Save/Print writes the invoice lines, its tax and discount lines, the truck's
''' inventory and the ticket number, then prints and files the invoice; Delivery Document writes
''' the same lines as a delivery document (DelDoc\) instead.
''' </summary>
Public Class Invoice

    ''' <summary>
    ''' Shared by every Invoice form; WriteLog opens both for each message and closes them again
    ''' before it returns.
    ''' </summary>
    Public Shared fileStream As IO.FileStream
    Public Shared streamWriter As IO.StreamWriter
    ''' <summary>
    ''' Every database read and write goes through this object. Each call returns False and sets
    ''' strErrmsg on failure, and the callers here turn that into an exception.
    ''' </summary>
    Private objclsInvoice As New clsInvoice
    ''' <summary>
    ''' Holds the lookup tables that LoadCustomer fills (CustomerList, tblSalesTax,
    ''' tblCustomerSplits and the fuel tax tables), plus tblInvoice and tblFuelTaxLines from
    ''' CreateInvoiceTable. All of them are read by name.
    ''' </summary>
    Private dsInvoice As New DataSet
    ''' <summary>
    ''' Its tblGetItems rows are in the same order as cboItem's entries, so the combo's
    ''' SelectedIndex is also the row index.
    ''' </summary>
    Private dsItems As New DataSet
    Private strErrmsg As String = String.Empty
    Private strCustomerID As String = String.Empty
    Private strCustomerName As String = String.Empty
    Private strCustomerTax As String = String.Empty
    Private strStatusCode As String = String.Empty
    Private strTankID As String = String.Empty
    Private strSalesTaxID As String = String.Empty
    Private strSalesTaxAcct As String = String.Empty
    ''' <summary>
    ''' A fraction taken from decRate of the chosen tax row. It stays 0 when no tax row matches the
    ''' customer's state, and then the sales tax is 0.
    ''' </summary>
    Private dblSalesTaxRate As Double
    ''' <summary>
    ''' Set only in Load. When True, UpdateData removes the customer's route stop after saving.
    ''' </summary>
    Private blnRoute As Boolean
    ''' <summary>
    ''' Chosen only when the ticket is saved, from the invoice or delivery document sequence.
    ''' </summary>
    Private strTicketID As String = String.Empty
    ''' <summary>
    ''' These totals are recomputed by ComputeTotals after every added or removed line, and saving
    ''' and printing read them as they stand.
    ''' </summary>
    Private dblSubTotal As Double
    Private dblSalesTaxOn As Double
    Private dblSalesTax As Double
    Private dblDiscount As Double
    Private dblTotal As Double
    Private dblFuelTax As Double
    Private strState As String = String.Empty
    ''' <summary>
    ''' Set by SaveTicket before UpdateData and the printing run, because both choose their path by
    ''' it.
    ''' </summary>
    Private blnDelDoc As Boolean
    ''' <summary>
    ''' Becomes True once UpdateData has written the ticket, so btnClose then keeps the comment.
    ''' </summary>
    Private blnSaved As Boolean
    ''' <summary>
    ''' The comment is stored under the invoice number worked out at load, not under a saved ticket
    ''' number.
    ''' </summary>
    Private strCommentTicket As String = String.Empty

    Private Sub Invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The captions get their key prefixes only under the same flag that Invoice_KeyDown
            ' checks.
            If objConfiguration.ShowShortCutKey = True Then
                btnSave.Caption = "F2 - " & btnSave.Caption
                btnAdd.Caption = "F6 - " & btnAdd.Caption
                btnClose.Caption = "Esc - " & btnClose.Caption
            End If
            ' The table is created before any customer is loaded, so the grid has its columns even
            ' when the form closes at once.
            CreateInvoiceTable()
            LoadItems()
            ' The route hands its customer on through RouteDirectCustomer; any other caller leaves
            ' the choice to the customer search.
            blnRoute = objConfiguration.RouteDirect
            If blnRoute Then
                ' The flag is cleared so that the next Invoice, when it is not opened from the
                ' route, goes through the customer search.
                objConfiguration.RouteDirect = False
                strCustomerID = Trim(objConfiguration.RouteDirectCustomer)
            Else
                ' The search opened with "InvoiceCustomer" opens an Invoice itself, so the name is
                ' cleared before this form asks for its customer.
                If objConfiguration.EditFormName = "InvoiceCustomer" Then objConfiguration.EditFormName = ""
                ' Cleared first so that a True left over from an earlier search is not taken as a
                ' choice; the search sets it together with ListReturnValue.
                objConfiguration.ListItemSelected = False
                Dim objSearch As New CustomerSearch
                objSearch.IsFromInvoice = True
                objSearch.ShowDialog()
                If objConfiguration.ListItemSelected Then strCustomerID = Trim(objConfiguration.ListReturnValue)
            End If
            If strCustomerID = "" Then
                MessageBox.Show("You have not selected a customer.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Load is still running, so the Close is posted with BeginInvoke and runs after
                ' Load returns.
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                Exit Sub
            End If
            LoadCustomer()
            ' The comment is kept under the number this invoice will take.
            strCommentTicket = CheckLastTicketNumber()
            ' The Meter button works only when meters are configured.
            btnMeter.Enabled = objConfiguration.NumberOfMeters <> 0
        Catch ex As Exception
            ' Any failure while loading is shown and logged, and the form stays open with whatever
            ' was loaded.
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
                    ' Each key raises the same ItemClick handler as its button, so a shortcut and
                    ' a click take the same path.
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
        Dim dsNotes As New DataSet
        ' Each lookup that fails throws with its message, and Invoice_Load's catch reports it.
        If Not objclsInvoice.GetCustomerName(strCustomerID, strCustomerName, strErrmsg) Then Throw New Exception(strErrmsg)
        ' When the database gives no name, the display text from the last list selection is used.
        If strCustomerName = "" Then strCustomerName = Trim(objConfiguration.ListReturnText)
        If Not objclsInvoice.GetCustomerStatusCode(strStatusCode, strCustomerID, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetCustomerCashOnlyStatus(strCustomerID, dblCredit, strLien, dsInvoice, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetCustomerARBalance(strCustomerID, decBalance, decOver90, dsInvoice, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetCustomerTaxStatus(strCustomerID, strCustomerTax, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetCustomerStateName(strCustomerID, strState, strErrmsg) Then Throw New Exception(strErrmsg)
        strState = Trim(strState & "")
        If Not objclsInvoice.GetSalesTaxList(dsInvoice, strErrmsg) Then Throw New Exception(strErrmsg)
        ' Only rows of the customer's state are taken. The first such row is taken while no ID is
        ' set, and a later row replaces it only if it is the last used sales tax. Example: state
        ' rows A, B, C with last used B give A, then B, and C is skipped. With last used
        ' elsewhere, A stays. If no row matches, the ID stays empty, so UpdateData skips
        ' UpdateLastUsedSalesTax.
        For Each drTax As DataRow In dsInvoice.Tables("tblSalesTax").Rows
            If Trim(drTax("chrState").ToString) = strState AndAlso (strSalesTaxID = "" OrElse Trim(drTax("chrSalesTaxID").ToString) = Trim(objConfiguration.LastUsedSalesTax)) Then
                strSalesTaxID = Trim(drTax("chrSalesTaxID").ToString)
                strSalesTaxAcct = Trim(drTax("chrAcct").ToString)
                ' Val reads the leading number of the text; text that is not numeric gives 0.
                dblSalesTaxRate = Val(drTax("decRate").ToString)
                ' StateName is shared, and it labels the sales tax line that is saved and printed.
                objConfiguration.StateName = Trim(drTax("chrStateName").ToString)
            End If
        Next
        If Not objclsInvoice.GetFuelTaxItems(dsInvoice, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetFuelTaxExemptions(dsInvoice, strErrmsg) Then Throw New Exception(strErrmsg)
        ' Fills tblCustomerSplits for this customer and driver; UpdateDeliveryDocument reads the
        ' lot split from it.
        If Not objclsInvoice.GetCustomerSplits(strCustomerID, objConfiguration.DriverID, dsInvoice, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetCustomerNotes(strCustomerID, dsNotes, strErrmsg) Then Throw New Exception(strErrmsg)
        lblNotes.Text = ""
        ' The notes are joined with three spaces, and the Trim drops the leading spaces of the
        ' first one. Example: notes "A" and "B" give "A   B".
        For Each drNote As DataRow In dsNotes.Tables("Table").Rows
            lblNotes.Text = Trim(lblNotes.Text & Space(3) & Trim(drNote("Note").ToString))
        Next
        Dim strCashOnly As String = ""
        ' Only the first CustomerList row is read. An empty table leaves strCashOnly empty, so
        ' "(Cash only)" is not shown.
        If dsInvoice.Tables("CustomerList").Rows.Count > 0 Then strCashOnly = Trim(dsInvoice.Tables("CustomerList").Rows(0)("cshonl").ToString)
        lblCustomer.Text = "Customer : " & strCustomerID & Space(1) & strCustomerName & IIf(strCashOnly = "Y", "   (Cash only)", "") & _
            "   Balance: " & Format(decBalance, "0.00") & "   Credit limit: " & Format(dblCredit, "0.00")
    End Sub

    Private Sub LoadItems()
        ' Items are loaded for the driver; LoadCustomer and AddLine price them for the customer
        ' later.
        If Not objclsInvoice.GetItems(objConfiguration.DriverID, objConfiguration.LowestFuelID, "None", dsItems, strErrmsg) Then Throw New Exception(strErrmsg)
        cboItem.Properties.Items.Clear()
        For Each drItem As DataRow In dsItems.Tables("tblGetItems").Rows
            ' The combo entries are added in row order, which btnAdd_ItemClick relies on when it
            ' indexes rows by SelectedIndex.
            cboItem.Properties.Items.Add(drItem("Display-Item Description").ToString)
        Next
    End Sub

    Private Sub CreateInvoiceTable()
        Dim tblInvoice As New DataTable("tblInvoice")
        ' Columns that stay text are added as String.
        For Each strColumn As String In New String() {"ItemID", "ItemDesc", "UOM", "Terms", "Legend", "DiscountDesc", "InvItemID", "Location", "MeterNo"}
            tblInvoice.Columns.Add(strColumn, GetType(String))
        Next
        ' Money and quantity columns are Double so that ComputeTotals can sum them. FuelTaxRows
        ' counts the tblFuelTaxLines rows that a line added, and PBKey is the booking key, 0 when
        ' the line is not booked.
        For Each strColumn As String In New String() {"Quantity", "UnitPrice", "Amount", "DiscountPU", "DiscountAmount", "AmountTaxed", "DiscAvail", "PBKey", "FuelTaxRows"}
            tblInvoice.Columns.Add(strColumn, GetType(Double))
        Next
        dsInvoice.Tables.Add(tblInvoice)
        ' The fuel taxes of the lines, one row per line and tax.
        Dim tblFuelTaxLines As New DataTable("tblFuelTaxLines")
        For Each strColumn As String In New String() {"ItemID", "TaxID", "TaxDesc", "Ledger"}
            tblFuelTaxLines.Columns.Add(strColumn, GetType(String))
        Next
        For Each strColumn As String In New String() {"Quantity", "Rate", "Amount"}
            tblFuelTaxLines.Columns.Add(strColumn, GetType(Double))
        Next
        dsInvoice.Tables.Add(tblFuelTaxLines)
        ' The grid is bound to the table itself, so lines added or removed show at once.
        grdItemList.DataSource = tblInvoice
    End Sub

    ''' <summary>
    ''' Adds the chosen item for the quantity entered (see AddLine).
    ''' </summary>
    Private Sub btnAdd_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAdd.ItemClick
        Try
            If cboItem.SelectedIndex < 0 Then
                MessageBox.Show("Please select an item.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                cboItem.Focus()
                Exit Sub
            End If
            ' IsNumeric accepts zero and negative numbers, so a zero-quantity line can be added as
            ' the message invites.
            If Not IsNumeric(txtQuantity.Text) Then
                MessageBox.Show("The quantity is not a number. If there is no amount required, enter a zero. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtQuantity.Focus()
                Exit Sub
            End If
            ' The row is found by position, which holds only because LoadItems filled the combo in
            ' row order.
            Dim drItem As DataRow = dsItems.Tables("tblGetItems").Rows(cboItem.SelectedIndex)
            ' An empty meter number marks the line as not metered, so its legend gets no E.
            AddLine(Trim(drItem("initm").ToString), Trim(drItem("indesc").ToString), ItemUOM(drItem), CDbl(txtQuantity.Text), "")
            ' The entry fields are cleared only after the line is added, so a failed add leaves
            ' them for another try.
            cboItem.SelectedIndex = -1
            txtQuantity.Text = ""
        Catch ex As Exception
            MessageBox.Show("There was an error adding item. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Invoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' The item's unit, where the item list gives one.
    ''' </summary>
    Private Function ItemUOM(ByVal drItem As DataRow) As String
        ' An item list without a uom column gives lines with an empty unit.
        If drItem.Table.Columns.Contains("uom") Then Return Trim(drItem("uom").ToString)
        Return ""
    End Function

    ''' <summary>
    ''' A line for an item: an item with a substitute cross-reference is billed as its sale item
    ''' (the truck's inventory gives the item delivered); a booked item takes the booking's price,
    ''' terms and location; else the customer's price and terms. The line is taxed when the item is
    ''' taxable and the customer not exempt, discounted by the item's first discount whose minimum
    ''' quantity it reaches (per unit), offers its terms' discount (type D percent of the amount),
    ''' and pays the item's fuel taxes of the customer's state unless the customer or item is exempt
    ''' or the fuel tax is in the price (ftaxinp Y). A metered line carries its meter number (legend E).
    ''' </summary>
    Private Sub AddLine(ByVal strItemID As String, ByVal strItemDesc As String, ByVal strUOM As String, ByVal dblQuantity As Double, ByVal strMeterNo As String)
        Dim strPrice As String = ""
        Dim strLien As String = ""
        Dim strTerms As String = ""
        Dim strTaxable As String = ""
        Dim strSubstituteItem As String = ""
        Dim strSubstituteDesc As String = ""
        Dim strLocation As String = ""
        Dim strTermType As String = ""
        Dim decTermPercent As Decimal
        Dim dsDiscount As New DataSet
        Dim dsLine As New DataSet
        ' The row is filled while detached and added to tblInvoice before its fuel taxes are
        ' counted.
        Dim drLine As DataRow = dsInvoice.Tables("tblInvoice").NewRow
        ' The item as chosen is kept here even when a substitute is billed, because UpdateData
        ' reduces the inventory of this item.
        drLine("InvItemID") = strItemID
        ' dsLine is new on every call, so the substitute and booking tables of one line do not
        ' carry over to the next.
        If Not objclsInvoice.CheckSubstituteItem(strItemID, objConfiguration.DriverID, strSubstituteItem, strSubstituteDesc, dsLine, strErrmsg) Then Throw New Exception(strErrmsg)
        If Trim(strSubstituteItem) <> "" Then
            strItemID = Trim(strSubstituteItem)
            strItemDesc = Trim(strSubstituteDesc)
        End If
        If Not objclsInvoice.GetCustomerBookings(objConfiguration.DriverID, strCustomerID, strItemID, dsLine, strErrmsg) Then Throw New Exception(strErrmsg)
        ' Only bookings with a quantity remaining count, and the first of them gives the line's
        ' booking key.
        Dim drBookings() As DataRow = dsLine.Tables("tblBookings").Select("Remaining > 0")
        If Not objclsInvoice.GetItemPrice(objConfiguration.DriverID, strCustomerID, strItemID, drBookings.Length > 0, strPrice, strLien, strTerms, False, strTaxable, strErrmsg) Then Throw New Exception(strErrmsg)
        drLine("PBKey") = 0
        drLine("Location") = ""
        If drBookings.Length > 0 Then
            drLine("PBKey") = drBookings(0)("intKey")
            If Not objclsInvoice.GetCustomerBookingTerms(strItemID, strCustomerID, strTerms, strErrmsg) Then Throw New Exception(strErrmsg)
            If Not objclsInvoice.GetBookingLocation(strCustomerID, strLocation, strItemID, strErrmsg) Then Throw New Exception(strErrmsg)
            drLine("Location") = Trim(strLocation)
        End If
        ' This call overwrites the taxable value that GetItemPrice returned, so this one decides
        ' the legend.
        If Not objclsInvoice.GetItemTaxableValue(objConfiguration.DriverID, strItemID, strTaxable, strErrmsg) Then Throw New Exception(strErrmsg)
        If Not objclsInvoice.GetItemDiscounts(objConfiguration.DriverID, strItemID, dsDiscount, strErrmsg) Then Throw New Exception(strErrmsg)
        drLine("ItemID") = strItemID
        drLine("ItemDesc") = strItemDesc
        drLine("UOM") = strUOM
        drLine("Terms") = Trim(strTerms)
        drLine("MeterNo") = strMeterNo
        drLine("Quantity") = dblQuantity
        drLine("UnitPrice") = Val(strPrice)
        ' Rounds half away from zero. Example: 12.5 × 2.899 = 36.2375 gives 36.24.
        drLine("Amount") = Math.Round(dblQuantity * Val(strPrice), 2, MidpointRounding.AwayFromZero)
        drLine("DiscountDesc") = ""
        drLine("DiscountPU") = 0
        drLine("DiscountAmount") = 0
        ' The discount rows are taken in table order, and the first whose minimum quantity is
        ' reached wins. Example: rows with minimums 500 then 100 and a quantity of 300 take the
        ' second row. At 0.05 per unit that is −15.00, stored negative so that ComputeTotals
        ' subtracts it.
        For Each drDiscount As DataRow In dsDiscount.Tables("tblDiscounts").Rows
            If dblQuantity >= Val(drDiscount("dsqty").ToString) Then
                drLine("DiscountDesc") = Trim(drDiscount("dsdesc").ToString)
                drLine("DiscountPU") = Val(drDiscount("dsamt").ToString)
                drLine("DiscountAmount") = -Math.Round(dblQuantity * Val(drDiscount("dsamt").ToString), 2, MidpointRounding.AwayFromZero)
                Exit For
            End If
        Next
        drLine("DiscAvail") = 0
        If Trim(strTerms) <> "" Then
            If Not objclsInvoice.GetTermsValues(strItemID, Trim(strTerms), strTermType, decTermPercent, strErrmsg) Then Throw New Exception(strErrmsg)
            ' DiscAvail is stored with the line only and is not part of the total. Example: an
            ' amount of 200.00 at 2% gives 4.00.
            If Trim(strTermType) = "D" Then drLine("DiscAvail") = Math.Round(drLine("Amount") * decTermPercent / 100, 2, MidpointRounding.AwayFromZero)
        End If
        ' A taxed line is taxed on its amount.
        If Trim(strTaxable) = "Y" And Trim(strCustomerTax) <> "N" Then
            drLine("Legend") = "T"
            drLine("AmountTaxed") = drLine("Amount")
        Else
            drLine("Legend") = ""
            drLine("AmountTaxed") = 0
        End If
        ' A metered taxed line becomes "ET"; the delivery document tests the legend with
        ' Contains("T"), so it still counts as taxed.
        If strMeterNo <> "" Then drLine("Legend") = "E" & drLine("Legend")
        drLine("FuelTaxRows") = 0
        dsInvoice.Tables("tblInvoice").Rows.Add(drLine)
        ' Fuel tax is skipped when it is in the price, or when no fuel tax table was loaded.
        If objConfiguration.FuelTaxIncluded <> "Y" AndAlso dsInvoice.Tables.Contains("tblFuelTaxes") Then
            ' Quotes are doubled so that an ID containing an apostrophe still forms a valid Select
            ' filter.
            For Each drTax As DataRow In dsInvoice.Tables("tblFuelTaxes").Select("item_no = '" & strItemID.Replace("'", "''") & "' AND state = '" & strState.Replace("'", "''") & "' AND exempt <> 'Y'")
                ' A tax is left off when the customer has an exemption row for this item, state
                ' and tax number.
                If Not dsInvoice.Tables.Contains("tblFuelTaxExemptions") OrElse dsInvoice.Tables("tblFuelTaxExemptions").Select("patr_no = '" & strCustomerID.Replace("'", "''") & "' AND item_no = '" & strItemID.Replace("'", "''") & "' AND state = '" & strState.Replace("'", "''") & "' AND tax_no = '" & Trim(drTax("tax_no").ToString).Replace("'", "''") & "'").Length = 0 Then
                    ' The values follow tblFuelTaxLines' column order: ItemID, TaxID, TaxDesc,
                    ' Ledger, Quantity, Rate, Amount. Example: 100 units at 0.244 give 24.40.
                    dsInvoice.Tables("tblFuelTaxLines").Rows.Add(strItemID, Trim(drTax("tax_no").ToString), Trim(drTax("tax_desc").ToString), Trim(drTax("tax_ledger").ToString), dblQuantity, Val(drTax("tax_amount").ToString), Math.Round(dblQuantity * Val(drTax("tax_amount").ToString), 2, MidpointRounding.AwayFromZero))
                    ' The count lets Undo remove exactly this line's fuel tax rows.
                    drLine("FuelTaxRows") += 1
                End If
            Next
        End If
        ' The totals and their label are refreshed after every line.
        ComputeTotals()
    End Sub

    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        If dsInvoice.Tables("tblInvoice").Rows.Count > 0 Then
            ' The last line goes, with its fuel taxes.
            Dim intLast As Integer = dsInvoice.Tables("tblInvoice").Rows.Count - 1
            ' The last line's fuel taxes are the last rows of tblFuelTaxLines, because AddLine
            ' appends them right after the line and Undo only ever removes the newest line.
            ' Example: FuelTaxRows 2 removes the last two rows.
            For i As Integer = 1 To CInt(dsInvoice.Tables("tblInvoice").Rows(intLast)("FuelTaxRows"))
                dsInvoice.Tables("tblFuelTaxLines").Rows.RemoveAt(dsInvoice.Tables("tblFuelTaxLines").Rows.Count - 1)
            Next
            dsInvoice.Tables("tblInvoice").Rows.RemoveAt(intLast)
            ComputeTotals()
        End If
    End Sub

    ''' <summary>
    ''' Sub total of the lines, the discounts, the fuel taxes, the sales tax (the rate a fraction, 0.0725 for 7.25%) on the
    ''' taxed amounts, and the invoice total.
    ''' </summary>
    Private Sub ComputeTotals()
        ' The totals are summed again from zero, so they always match the rows now present.
        ' DiscountAmount is negative, so adding it lowers the total.
        dblSubTotal = 0 : dblDiscount = 0 : dblSalesTaxOn = 0
        For Each drLine As DataRow In dsInvoice.Tables("tblInvoice").Rows
            dblSubTotal += drLine("Amount")
            dblDiscount += drLine("DiscountAmount")
            dblSalesTaxOn += drLine("AmountTaxed")
        Next
        dblFuelTax = 0
        For Each drTax As DataRow In dsInvoice.Tables("tblFuelTaxLines").Rows
            dblFuelTax += drTax("Amount")
        Next
        ' The sales tax applies only to the taxed amounts and not to the fuel tax. Example: 150.00
        ' taxed at 0.06 gives 9.00.
        dblSalesTax = Math.Round(dblSalesTaxOn * dblSalesTaxRate, 2, MidpointRounding.AwayFromZero)
        ' Math.Round with digits alone rounds half to even. Example: 100.00 − 5.00 + 24.40 + 9.00
        ' = 128.40.
        dblTotal = Math.Round(dblSubTotal + dblDiscount + dblFuelTax + dblSalesTax, 2)
        lblTotals.Text = "Sub Total: " & Format(dblSubTotal, "0.00") & "   Discount: " & Format(dblDiscount, "0.00") & "   Fuel Tax: " & Format(dblFuelTax, "0.00") & _
            "   Sales Tax On: " & Format(dblSalesTaxOn, "0.00") & "   Sales Tax: " & Format(dblSalesTax, "0.00") & "   Invoice Total: " & Format(dblTotal, "0.00")
    End Sub

    ''' <summary>
    ''' The next ticket number after strLast: its 4-character prefix and its 5-digit counter plus
    ''' one (a shorter number is first padded with zeros to 9 characters).
    ''' </summary>
    Private Function CheckLastTicketNumber(Optional ByVal strLast As String = Nothing) As String
        ' With no argument, the count continues from the last invoice number.
        If strLast Is Nothing Then strLast = objConfiguration.InvoiceID
        ' PadLeft does not shorten text longer than 9 characters, so anything past the ninth
        ' character is ignored. Example: "INV000123" has the prefix "INV0" and the counter
        ' "00123", which gives "INV000124".
        strLast = Trim(strLast).PadLeft(9, "0"c)
        ' After 99999 the counter wraps to 00000 under the same prefix.
        If Mid$(strLast, 5, 5) = "99999" Then Return Mid$(strLast, 1, 4) & "00000"
        ' A counter that is not a number makes CInt throw, and the caller's catch reports it.
        Return Mid$(strLast, 1, 4) & Format(CInt(Mid$(strLast, 5, 5)) + 1, "00000")
    End Function

    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        SaveTicket(False)
    End Sub

    Private Sub btnDelDoc_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelDoc.ItemClick
        SaveTicket(True)
    End Sub

    ''' <summary>
    ''' Saves and prints the ticket as an invoice, or as a delivery document (its own numbers,
    ''' DelDoc\).
    ''' </summary>
    Private Sub SaveTicket(ByVal blnDelivery As Boolean)
        Dim blnOverCredit As Boolean
        Try
            ' An empty ticket is refused before anything is checked or written.
            If dsInvoice.Tables("tblInvoice").Rows.Count = 0 Then
                MessageBox.Show("There are no items on this invoice.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The credit check uses the current total; it only decides the printed message and
            ' does not stop the save.
            If Not objclsInvoice.CheckCreditLimit(strCustomerID, dblTotal, blnOverCredit, strErrmsg) Then Throw New Exception(strErrmsg)
            ' A customer over the credit limit is invoiced all the same; the invoice prints the over
            ' credit message when print_credit_message is Y.
            objConfiguration.CreditMessage = ""
            If blnOverCredit And objConfiguration.PrintCreditMessage = "Y" Then objConfiguration.CreditMessage = "*** OVER CREDIT LIMIT ***"
            ' The user confirms before any number is taken or anything is written.
            If MessageBox.Show("Is this information correct?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ' UpdateData and the print methods read blnDelDoc, so it must be set before they run.
            blnDelDoc = blnDelivery
            If blnDelDoc Then
                ' Delivery documents count on from their own last number, kept apart from invoice
                ' numbers.
                strTicketID = CheckLastTicketNumber(objConfiguration.DeliveryDocID)
            Else
                strTicketID = CheckLastTicketNumber()
            End If
            ' If writing throws, blnSaved stays False and the form stays open with its lines.
            UpdateData()
            ' Set before printing, so if printing fails and the user closes the form, btnClose
            ' does not delete the comment.
            blnSaved = True
            If blnDelDoc Then
                PrintDeliveryDocument()
            Else
                PrintInvoice()
            End If
            ' The form closes only after both writing and printing succeed.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error saving the invoice. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Invoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Runs on every exit, including the Exit Sub after the user answers No.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The ticket's lines, discount lines, fuel tax lines and sales tax line (a delivery
    ''' document's header, item lines, tax lines and the customer's lot split), the sold
    ''' inventory, the ticket number, the last used sales tax, the comment and, for a route
    ''' customer, the route stop.
    ''' </summary>
    Private Sub UpdateData()
        Dim strDriverID As String = objConfiguration.DriverID
        Dim dtBillingDate As Date = objConfiguration.BillingDate
        Dim strComment As String = ""
        ' The comment is read under the number it was kept under, and only its first 30 characters
        ' go with each invoice line.
        If Not objclsInvoice.GetComment(strCommentTicket, "INV", strComment, strErrmsg) Then Throw New Exception(strErrmsg)
        If blnDelDoc Then
            UpdateDeliveryDocument(strDriverID, dtBillingDate)
        Else
            ' Each line is written as an item record of type I.
            For Each drLine As DataRow In dsInvoice.Tables("tblInvoice").Rows
                If Not objclsInvoice.InsertInvoiceDetail(strTicketID, strCustomerID, strTankID, dtBillingDate, drLine("Amount"), drLine("Quantity"), drLine("UnitPrice"), drLine("UOM"), drLine("ItemDesc"), _
                    0, "I", strDriverID, "", drLine("DiscountPU"), drLine("Terms"), "", drLine("ItemID"), "", drLine("DiscountDesc"), drLine("DiscountPU"), drLine("DiscountAmount"), "", 0, 0, "", 0, 0, _
                    drLine("DiscAvail"), drLine("Location"), "", "D", drLine("Legend"), "", 0, False, False, "", strSalesTaxAcct, drLine("AmountTaxed"), strSalesTaxID, "", drLine("PBKey"), strStatusCode, Mid(strComment, 1, 30), dblSalesTaxRate, "", strErrmsg) Then
                    Throw New Exception(strErrmsg)
                End If
                ' A discount is written as its own D record, and only when the line has one.
                If drLine("DiscountAmount") <> 0 Then
                    If Not objclsInvoice.InsertCashDiscount(strTicketID, strCustomerID, strTankID, dtBillingDate, drLine("DiscountAmount"), drLine("Quantity"), drLine("DiscountPU"), drLine("UOM"), drLine("DiscountDesc"), _
                        0, "D", strDriverID, "", drLine("DiscountPU"), drLine("Terms"), "", drLine("ItemID"), "", drLine("DiscountDesc"), drLine("DiscountPU"), drLine("DiscountAmount"), "", 0, 0, "", 0, 0, _
                        0, "", "", "D", "", "", 0, False, False, "", "", 0, "", "", 0, strStatusCode, "", "", strErrmsg) Then
                        Throw New Exception(strErrmsg)
                    End If
                End If
            Next
            ' Each fuel tax row is written as an F record with its ledger and tax number.
            For Each drTax As DataRow In dsInvoice.Tables("tblFuelTaxLines").Rows
                If Not objclsInvoice.InsertSalesTax(strTicketID, strCustomerID, strTankID, dtBillingDate, drTax("Amount"), drTax("Quantity"), drTax("Rate"), "", drTax("TaxDesc"), _
                    0, "F", strDriverID, "", 0, "", drTax("Ledger"), drTax("ItemID"), "", "", 0, 0, "", 0, 0, "", 0, 0, _
                    0, "", "", "T", "", "", 0, False, False, "", "", 0, "", drTax("TaxID"), 0, strStatusCode, "", 0, "", strErrmsg) Then
                    Throw New Exception(strErrmsg)
                End If
            Next
            ' One T record carries the whole sales tax with its base and rate; it is skipped when
            ' the tax is zero.
            If dblSalesTax <> 0 Then
                If Not objclsInvoice.InsertSalesTax(strTicketID, strCustomerID, strTankID, dtBillingDate, dblSalesTax, dblSalesTaxOn, dblSalesTaxRate, "", objConfiguration.StateName & " Sales Tax", _
                    0, "T", strDriverID, "", 0, "", "", "", "", "", 0, 0, "", 0, 0, "", 0, 0, _
                    0, "", "", "T", "", "", 0, False, False, "", strSalesTaxAcct, dblSalesTaxOn, strSalesTaxID, "", 0, strStatusCode, "", dblSalesTaxRate, "", strErrmsg) Then
                    Throw New Exception(strErrmsg)
                End If
            End If
            If strComment <> "" Then
                If Not objclsInvoice.UpdateTicketCommentType("INV", strTicketID, strErrmsg) Then Throw New Exception(strErrmsg)
            End If
            ' The number is stored, and InvoiceID is updated so that the next ticket counts on
            ' from it.
            If Not objclsInvoice.UpdateTicketNumber(strTicketID, "Invoice", strErrmsg) Then Throw New Exception(strErrmsg)
            objConfiguration.InvoiceID = strTicketID
        End If
        ' Both paths reduce the truck's inventory of the item as chosen (InvItemID), not of a
        ' substitute.
        For Each drLine As DataRow In dsInvoice.Tables("tblInvoice").Rows
            If Not objclsInvoice.UpdateSoldInventory(strDriverID, drLine("InvItemID"), drLine("Quantity"), strErrmsg) Then Throw New Exception(strErrmsg)
        Next
        If strSalesTaxID <> "" Then
            ' Remembering the tax makes LoadCustomer prefer it the next time the state has several
            ' sales taxes.
            If Not objclsInvoice.UpdateLastUsedSalesTax(strSalesTaxID, strErrmsg) Then Throw New Exception(strErrmsg)
            objConfiguration.LastUsedSalesTax = strSalesTaxID
        End If
        If blnRoute Then
            ' Only an invoice opened from the route removes the customer's route stop.
            If Not objclsInvoice.DeleteFromRouteTable(strCustomerID, strTankID, strErrmsg) Then Throw New Exception(strErrmsg)
        End If
    End Sub

    ''' <summary>
    ''' A delivery document: its header (the first item), a line per item, its fuel tax, discount
    ''' and sales tax lines, the customer's lot split (up to seven customers), its comment
    ''' (type DEL) and its number.
    ''' </summary>
    Private Sub UpdateDeliveryDocument(ByVal strDriverID As String, ByVal dtBillingDate As Date)
        Dim strComment As String = ""
        ' Read under the invoice number it was kept under; near the end it moves to the delivery
        ' document number as type DEL.
        If Not objclsInvoice.GetComment(strCommentTicket, "INV", strComment, strErrmsg) Then Throw New Exception(strErrmsg)
        ' Rows(0) exists because SaveTicket refuses an empty ticket.
        Dim drFirst As DataRow = dsInvoice.Tables("tblInvoice").Rows(0)
        ' The taxable flag is Y when the legend contains T, which covers both "T" and "ET".
        If Not objclsInvoice.InsertDeliveryDocumentHeader(strTicketID, strCustomerID, strTankID, dtBillingDate, "H", strDriverID, drFirst("ItemID"), drFirst("Quantity"), drFirst("UnitPrice"), _
            IIf(drFirst("Legend").ToString.Contains("T"), "Y", "N"), "", "", "", "", "", "", False, drFirst("Terms"), "D", "D", drFirst("PBKey"), strStatusCode, Mid(strComment, 1, 30), strErrmsg) Then
            Throw New Exception(strErrmsg)
        End If
        For Each drLine As DataRow In dsInvoice.Tables("tblInvoice").Rows
            If Not objclsInvoice.InsertDeliveryDocumentDetail(strTicketID, strCustomerID, strTankID, dtBillingDate, "D", strDriverID, drLine("ItemID"), drLine("Quantity"), drLine("UnitPrice"), _
                IIf(drLine("Legend").ToString.Contains("T"), "Y", "N"), "", drLine("ItemDesc"), "", "", "", "", False, drLine("Terms"), "D", "D", drLine("PBKey"), strStatusCode, "", strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
            ' Discounts are written through the tax insert, as D records.
            If drLine("DiscountAmount") <> 0 Then
                If Not objclsInvoice.InsertDeliveryDocumentTaxes(strTicketID, strCustomerID, strTankID, dtBillingDate, drLine("DiscountAmount"), drLine("Quantity"), drLine("DiscountPU"), drLine("UOM"), drLine("DiscountDesc"), _
                    0, "D", strDriverID, "", drLine("DiscountPU"), drLine("Terms"), "", drLine("ItemID"), "", drLine("DiscountDesc"), drLine("DiscountPU"), drLine("DiscountAmount"), "", 0, 0, "", 0, 0, _
                    0, "", "", "D", "", "", 0, False, False, "", "", 0, "", "", 0, strStatusCode, "", 0, strErrmsg) Then
                    Throw New Exception(strErrmsg)
                End If
            End If
        Next
        For Each drTax As DataRow In dsInvoice.Tables("tblFuelTaxLines").Rows
            If Not objclsInvoice.InsertDeliveryDocumentTaxes(strTicketID, strCustomerID, strTankID, dtBillingDate, drTax("Amount"), drTax("Quantity"), drTax("Rate"), "", drTax("TaxDesc"), _
                0, "F", strDriverID, "", 0, "", drTax("Ledger"), drTax("ItemID"), "", "", 0, 0, "", 0, 0, "", 0, 0, _
                0, "", "", "T", "", "", 0, False, False, "", "", 0, "", drTax("TaxID"), 0, strStatusCode, "", 0, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        Next
        If dblSalesTax <> 0 Then
            If Not objclsInvoice.InsertDeliveryDocumentTaxes(strTicketID, strCustomerID, strTankID, dtBillingDate, dblSalesTax, dblSalesTaxOn, dblSalesTaxRate, "", objConfiguration.StateName & " Sales Tax", _
                0, "T", strDriverID, "", 0, "", "", "", "", "", 0, 0, "", 0, 0, "", 0, 0, _
                0, "", "", "T", "", "", 0, False, False, "", strSalesTaxAcct, dblSalesTaxOn, strSalesTaxID, "", 0, strStatusCode, "", dblSalesTaxRate, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        End If
        ' The first lot the customer shares: its customers and shares, seven at most.
        Dim drSplits() As DataRow = dsInvoice.Tables("tblCustomerSplits").Select()
        If drSplits.Length > 0 Then
            Dim strLot As String = Trim(drSplits(0)("splot").ToString)
            ' These arrays have seven slots, 0 to 6, matching the seven customer, share and book
            ' pairs of the insert.
            Dim strPatr(6) As String, dblShare(6) As Double, strBook(6) As String
            Dim intSplit As Integer = 0
            For Each drSplit As DataRow In dsInvoice.Tables("tblCustomerSplits").Select("splot = '" & strLot.Replace("'", "''") & "'")
                ' An eighth customer or more in the lot is left off.
                If intSplit > 6 Then Exit For
                strPatr(intSplit) = Trim(drSplit("spcust").ToString)
                dblShare(intSplit) = Val(drSplit("spprct").ToString)
                strBook(intSplit) = Trim(drSplit("spbook").ToString)
                intSplit += 1
            Next
            ' The unused slots are set to empty values, which strings would not get by default.
            ' Example: three customers leave slots 3 to 6 blank.
            For i As Integer = intSplit To 6
                strPatr(i) = "" : dblShare(i) = 0 : strBook(i) = ""
            Next
            If Not objclsInvoice.InsertDeliveryDocumentSplits("S", strTicketID, strPatr(0), strPatr(1), strPatr(2), strPatr(3), strPatr(4), strPatr(5), strPatr(6), _
                dblShare(0), dblShare(1), dblShare(2), dblShare(3), dblShare(4), dblShare(5), dblShare(6), strBook(0), strBook(1), strBook(2), strBook(3), strBook(4), strBook(5), strBook(6), strLot, False, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        End If
        If strComment <> "" Then
            ' The comment is copied to the document number as DEL and then deleted from the number
            ' it was kept under.
            If Not objclsInvoice.InsertInvoiceComment(strTicketID, "DEL", strComment, strErrmsg) Then Throw New Exception(strErrmsg)
            If Not objclsInvoice.DeleteComment(strCommentTicket, strErrmsg) Then Throw New Exception(strErrmsg)
        End If
        If Not objclsInvoice.UpdateTicketNumber(strTicketID, "DelDoc", strErrmsg) Then Throw New Exception(strErrmsg)
        ' Updated so that the next delivery document counts on from this number.
        objConfiguration.DeliveryDocID = strTicketID
    End Sub

    ''' <summary>
    ''' The terms lines the invoice prints (when print_terms_on_invoice is Y): the discount or
    ''' charge each terms code of the lines gives, the total less the terms deduction, and the
    ''' terms message.
    ''' </summary>
    Private Sub SetTermsMessage()
        Dim strTermsMessage As String = ""
        ' Cleared first so that no earlier message reaches the printout when terms are not
        ' printed.
        objConfiguration.DisplayTermsMessage = ""
        If objConfiguration.PrintTermsOnInvoice <> "Y" Then Exit Sub
        objclsInvoice.GetTermsTotalLines(dblTotal, strTicketID, dsInvoice, objConfiguration.DriverID, strErrmsg)
        If Not objclsInvoice.GetTermsMessage(strTermsMessage, strErrmsg) Then Throw New Exception(strErrmsg)
        Dim strLines As String = ""
        ' The display table may be missing, and then no terms lines are written.
        If dsInvoice.Tables.Contains("tblTermsTotalDisplay") Then
            For Each drTerms As DataRow In dsInvoice.Tables("tblTermsTotalDisplay").Rows
                strLines &= Trim(drTerms("termsname").ToString) & vbCrLf
            Next
        End If
        ' The ticket's terms deduction (its type D terms) leaves the total paid within the terms.
        Dim dblDeduction As Double
        ' The deduction is read for the saved ticket, so this must run after UpdateData, as
        ' PrintInvoice does.
        If Not objclsInvoice.GetTermsDeduction(objConfiguration.DriverID, strTicketID, dblDeduction, strErrmsg) Then Throw New Exception(strErrmsg)
        ' Example: a total of 128.40 with a deduction of 2.57 prints 125.83.
        If dblDeduction <> 0 Then strLines &= "Total less terms discount: " & Format(dblTotal - dblDeduction, "0.00") & vbCrLf
        If Trim(strTermsMessage) <> "" Then strLines &= Trim(strTermsMessage)
        ' The trailing line breaks are removed so the printout does not end with empty lines.
        objConfiguration.DisplayTermsMessage = strLines.TrimEnd(vbCr, vbLf)
    End Sub

    ''' <summary>
    ''' Prints the invoice (XtraReport4) as many times as No_of_Copies_Invoice says and files it in
    ''' Invoice\ as "ticket_customer billing date.pdf", the name the reprint and void jobs read.
    ''' </summary>
    Private Sub PrintInvoice()
        ' The name is built first, and the Invoice and Void folders are made if they are missing.
        Dim strFileName As String = TicketFileName("Invoice")
        objConfiguration.InvoiceName = "INVOICE"
        ' The terms lines are set before the report or text ticket reads DisplayTermsMessage.
        SetTermsMessage()
        If objConfiguration.DevExpressReports = "Y" Then
            Dim rpt As New XtraReport4(objConfiguration.DriverID, objConfiguration.DriverName, strTicketID, "INV", objConfiguration.prptCoopName, objConfiguration.prptCoopAdr1, objConfiguration.prptCoopAdr2, _
                Format(Now, "HH:mm"), strCustomerID, dblSubTotal, dblSalesTaxOn, dblSalesTax, dblTotal, objConfiguration.ShowTanksOnInvoice = "Y", strTicketID, "")
            PrintReport(rpt, "Invoice", strFileName)
        Else
            PrintTextTicket("Invoice #: ", "Invoice", strFileName)
        End If
    End Sub

    ''' <summary>
    ''' Prints the delivery document (XtraReport3; prices and totals as price_delivery_doc and
    ''' printdeldoctotals say) and files it in DelDoc\ as the invoice is filed in Invoice\.
    ''' </summary>
    Private Sub PrintDeliveryDocument()
        Dim strFileName As String = TicketFileName("DelDoc")
        ' The shared flag becomes True only when price_delivery_doc is Y.
        objConfiguration.ExtendedPrice = objConfiguration.PriceDeliveryDocument = "Y"
        If objConfiguration.DevExpressReports = "Y" Then
            Dim rpt As New XtraReport3(objConfiguration.DriverID, objConfiguration.DriverName, strTicketID, "DEL", objConfiguration.PriceDeliveryDocument, objConfiguration.prptCoopName, objConfiguration.prptCoopAdr1, objConfiguration.prptCoopAdr2, _
                Format(Now, "HH:mm"), strCustomerID, dblSubTotal, dblSalesTaxOn, dblSalesTax, dblTotal, objConfiguration.ShowTanksOnInvoice = "Y", strTicketID, "Y")
            PrintReport(rpt, "DelDoc", strFileName)
        Else
            PrintTextTicket("Del Doc #: ", "DelDoc", strFileName)
        End If
    End Sub

    ''' <summary>
    ''' "ticket_customer billing date" (slashes as ~), with the document folder and its Void\
    ''' (where the void job moves the document) made when missing.
    ''' </summary>
    Private Function TicketFileName(ByVal strFolder As String) As String
        ' CreateDirectory makes the document folder and its Void folder in one call.
        If Not System.IO.Directory.Exists(Application.StartupPath & "\" & strFolder & "\Void") Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\" & strFolder & "\Void")
        End If
        ' The billing date follows the machine's short date format, with each slash replaced by ~
        ' so the name is a valid file name.
        Return objConfiguration.ValidateFileName(strTicketID & "_" & strCustomerName & Space(1) & Replace(objConfiguration.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text))
    End Function

    Private Sub PrintReport(ByVal rpt As DevExpress.XtraReports.UI.XtraReport, ByVal strFolder As String, ByVal strFileName As String)
        ' The PDF is exported once, before any copy is printed.
        rpt.ExportToPdf(Application.StartupPath & "\" & strFolder & "\" & strFileName & ".pdf")
        rpt.ShowPrintStatusDialog = False
        ' The loop prints the copies after the first, and the print below always adds one more.
        ' Example: 3 gives 2 + 1 = 3 copies; 0, 1 or text that is not numeric gives one.
        For i As Integer = 2 To CInt(Val(objConfiguration.NoOfCopyInvoice))
            rpt.Print(objConfiguration.PrinterName)
        Next
        rpt.Print(objConfiguration.PrinterName)
        rpt.Dispose()
    End Sub

    ''' <summary>
    ''' The text ticket (DevXpress Reports N): heading, customer, one line per item with its
    ''' discount, the fuel taxes, the sales tax, the total, the terms lines and the comment; printed
    ''' No_of_Copies_Invoice times and kept in the document folder.
    ''' </summary>
    Private Sub PrintTextTicket(ByVal strHeading As String, ByVal strFolder As String, ByVal strFileName As String)
        Dim strComment As String = ""
        ' The comment is read under the ticket number and the type of the document being printed.
        If Not objclsInvoice.GetComment(strTicketID, IIf(blnDelDoc, "DEL", "INV"), strComment, strErrmsg) Then Throw New Exception(strErrmsg)
        ' The same invoice.prn file is written over for every text ticket.
        Dim objWriter As New IO.StreamWriter(Application.StartupPath & "\invoice.prn")
        objWriter.WriteLine(objConfiguration.prptCoopName)
        objWriter.WriteLine(strHeading & strTicketID & "   Date: " & objConfiguration.BillingDate.ToShortDateString)
        objWriter.WriteLine("Customer : " & strCustomerID & Space(1) & strCustomerName)
        For Each drLine As DataRow In dsInvoice.Tables("tblInvoice").Rows
            ' The fixed widths 10, 26, 10, 10 and 12 line up the item columns, and the legend
            ' follows the amount.
            objWriter.WriteLine(drLine("ItemID").ToString.PadRight(10) & drLine("ItemDesc").ToString.PadRight(26) & Format(drLine("Quantity"), "0.00").PadLeft(10) & _
                Format(drLine("UnitPrice"), "0.0000").PadLeft(10) & Format(drLine("Amount"), "0.00").PadLeft(12) & Space(1) & drLine("Legend"))
            If drLine("DiscountAmount") <> 0 Then objWriter.WriteLine(Space(10) & drLine("DiscountDesc").ToString.PadRight(56) & Format(drLine("DiscountAmount"), "0.00").PadLeft(12))
        Next
        For Each drTax As DataRow In dsInvoice.Tables("tblFuelTaxLines").Rows
            objWriter.WriteLine(Space(10) & drTax("TaxDesc").ToString.PadRight(26) & Format(drTax("Quantity"), "0.00").PadLeft(10) & Format(drTax("Rate"), "0.0000").PadLeft(10) & Format(drTax("Amount"), "0.00").PadLeft(12))
        Next
        objWriter.WriteLine(objConfiguration.StateName & " Sales Tax On: " & Format(dblSalesTaxOn, "0.00") & " ..... " & Format(dblSalesTax, "0.00"))
        objWriter.WriteLine("Invoice Total : " & Format(dblTotal, "0.00"))
        If objConfiguration.DisplayTermsMessage <> "" Then objWriter.WriteLine(objConfiguration.DisplayTermsMessage)
        ' Cleared after use so that the next ticket does not print these terms lines.
        objConfiguration.DisplayTermsMessage = ""
        ' The over credit message is printed only on invoices.
        If Not blnDelDoc AndAlso objConfiguration.CreditMessage <> "" Then objWriter.WriteLine(objConfiguration.CreditMessage)
        If strComment <> "" Then objWriter.WriteLine(strComment)
        objWriter.Close()
        ' At least one copy is sent. Example: 0 sends one copy and 3 sends three.
        For i As Integer = 1 To Math.Max(1, CInt(Val(objConfiguration.NoOfCopyInvoice)))
            clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, Application.StartupPath & "\invoice.prn")
        Next
        ' The printed file is archived in the document folder under the ticket's name.
        objConfiguration.PrintArchive(Application.StartupPath & "\invoice.prn", "RE-PRINT", strFolder, strFileName & ".prn")
    End Sub

    ''' <summary>
    ''' The ticket comment, kept under the number the invoice will take (type INV) until it is
    ''' saved; a delivery document takes it over as type DEL.
    ''' </summary>
    Private Sub btnComment_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnComment.ItemClick
        ' The Comment form reads the number and type from these shared settings.
        objConfiguration.TicketCommentNumber = strCommentTicket
        objConfiguration.TicketCommentType = "INV"
        Dim frmComment As New Comment
        frmComment.ShowDialog()
        frmComment.Dispose()
    End Sub

    ''' <summary>
    ''' A metered delivery: the meter dialog (InvoiceMeter, as the transfer ticket opens it) gives
    ''' "item~description~amount~blend..." per meter; each becomes a line of the item for its
    ''' amount and blends, legend E.
    ''' </summary>
    Private Sub btnMeter_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMeter.ItemClick
        Dim arrMeteredResults As Array
        Try
            ' Tells the meter dialog that it serves an invoice; the value is cleared again once
            ' the dialog closes.
            objConfiguration.MeterTypeInvoiceOrTransfer = "INV"
            ' The shared meter fields and MeterValues are cleared, so a result left by an earlier
            ' run is not read again; Nothing after the dialog means there is no reading.
            InvoiceMeter.strMeter1Item = ""
            InvoiceMeter.strMeter1ItemName = ""
            InvoiceMeter.strMeter2Item = ""
            InvoiceMeter.strMeter2ItemName = ""
            clsMeterInterface.MeterValues = Nothing
            Dim frmMeterInterface As New InvoiceMeter
            frmMeterInterface.ShowDialog()
            frmMeterInterface.Dispose()
            arrMeteredResults = clsMeterInterface.MeterValues
            objConfiguration.MeterTypeInvoiceOrTransfer = ""
            If arrMeteredResults Is Nothing Then Exit Sub
            For intRecord As Integer = 0 To UBound(arrMeteredResults, 1)
                ' Field 0 is the item, field 1 its description, and every field from 2 on is an
                ' amount.
                Dim arrResults() As String = Split(arrMeteredResults(intRecord), "~", -1, CompareMethod.Text)
                ' Records with fewer than three fields, or with an item of N/A or empty, are
                ' skipped.
                If UBound(arrResults) >= 2 AndAlso Trim(arrResults(0)) <> "N/A" AndAlso Trim(arrResults(0)) <> "" Then
                    Dim dblMeterAmount As Double = 0
                    ' The amounts are summed into one quantity. Example: "D2~Diesel~80~20" gives
                    ' 100.
                    For intField As Integer = 2 To UBound(arrResults)
                        dblMeterAmount += Val(arrResults(intField))
                    Next
                    Dim strUOM As String = ""
                    ' The unit comes from the item list; with no matching row it stays empty.
                    For Each drItem As DataRow In dsItems.Tables("tblGetItems").Select("initm = '" & Trim(arrResults(0)).Replace("'", "''") & "'")
                        strUOM = ItemUOM(drItem)
                    Next
                    ' The meter number is the record's 1-based position, and being non-empty it
                    ' gives the line legend E.
                    AddLine(Trim(arrResults(0)), Trim(arrResults(1)), strUOM, dblMeterAmount, (intRecord + 1).ToString)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show("There was an error adding item. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Invoice: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Closing without saving drops the comment written for this invoice.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' The comment is deleted only when the ticket was not saved, and the result of the delete
        ' is not checked.
        If Not blnSaved AndAlso strCommentTicket <> "" Then objclsInvoice.DeleteComment(strCommentTicket, strErrmsg)
        Me.Close()
    End Sub

    Public Sub WriteLog(ByVal strComments As String)
        Try
            ' The log folder is made the first time it is needed.
            If System.IO.Directory.Exists(Application.StartupPath + "\ETLogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' One log file per day, with the date's slashes replaced by underscores; Append
            ' creates the file when it is missing.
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
            ' The trace is built with file information. The last frame is the outermost method in
            ' the exception's trace, and its line is 0 when no debug symbols are present.
            Dim trace As New System.Diagnostics.StackTrace(ex1, True)
            Return Convert.ToString(trace.GetFrame(trace.FrameCount - 1).GetFileLineNumber())
        Catch ex As Exception
            ' A trace with no frames, or any other failure, gives this text in place of a number.
            Return "Line Number not found."
        End Try
    End Function
End Class
