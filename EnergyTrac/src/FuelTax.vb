Imports RenroRia

''' <summary>
''' The data viewer of Display Files and Customer Info. The caller names what it shows in
''' objConfiguration.DataViewerSelectionName ("View Fuel Taxes", "View Terms Codes", ...), which
''' becomes the title; the customer views read the customer chosen in ListReturnValue (account) or
''' NotesCustomerNumber (notes). Print goes as the code prints each view: the terms, inventory and
''' discount lists through DataViewPrint, bookings, special pricing and the account through their
''' reports; the other views have no print.
''' </summary>
Public Class FuelTax

    ''' <summary>
    ''' Serves the queries, the location lists and the error log, and is disposed when the form
    ''' closes.
    ''' </summary>
    Private objclsDisplayFile As New clsDisplayFile
    ''' <summary>
    ''' Filled by the query of the chosen view; it stays Nothing when the selection name matches no
    ''' case.
    ''' </summary>
    Private dsDisplay As DataSet
    Private strErrmsg As String = ""

    Private Sub FuelTax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If Trim(objConfiguration.DataViewerSelectionName) <> "" Then
                Me.Text = objConfiguration.DataViewerSelectionName
                lblTitle.Text = Me.Text
            End If
            If objConfiguration.ShowShortCutKey Then
                btnPrint.Caption = "F4 - " & btnPrint.Caption
                btnClose.Caption = "Esc - " & btnClose.Caption
            End If
            ' Every view but the account view shows the default-named "Table"; the account view
            ' switches this to its own table.
            Dim strTable As String = "Table"
            ' Views that set this to False have their Print button hidden below.
            Dim blnPrint As Boolean = True
            Select Case objConfiguration.DataViewerSelectionName
                Case "View Fuel Taxes"
                    blnPrint = False
                    ' For this and the other views that end with Exit Sub, a False return ends the
                    ' load before the grid is bound; only bookings, account and notes raise the
                    ' error message instead.
                    If Not objclsDisplayFile.GetFuelTaxesView(objConfiguration.DriverID, dsDisplay, strErrmsg) Then Exit Sub
                Case "View Product Prices"
                    blnPrint = False
                    If Not objclsDisplayFile.GetProductPricesView(objConfiguration.DriverID, dsDisplay, strErrmsg) Then Exit Sub
                Case "View Available Discounts"
                    If Not objclsDisplayFile.GetAvailableDiscountsView(objConfiguration.DriverID, dsDisplay, strErrmsg) Then Exit Sub
                Case "View Terms Codes"
                    If Not objclsDisplayFile.GetTermsCodesView(objConfiguration.DriverID, dsDisplay, strErrmsg) Then Exit Sub
                Case "View Inventory Items"
                    If Not objclsDisplayFile.GetInventoryView(objConfiguration.DriverID, dsDisplay, strErrmsg) Then Exit Sub
                Case "View Special Pricing"
                    If Not objclsDisplayFile.GetCustomerSpecialPricingView(dsDisplay, objConfiguration.DriverID, strErrmsg) Then Exit Sub
                Case "View Bookings"
                    ' The picked location is stored on objConfiguration as well as passed to the
                    ' query; "*" stands for every location.
                    objConfiguration.BookingsLocation = GetLocation()
                    If Not objclsDisplayFile.GetCustomerBookingsView(objConfiguration.DriverID, objConfiguration.BookingsLocation, dsDisplay, strErrmsg) Then Throw New Exception(strErrmsg)
                Case "View Splits"
                    blnPrint = False
                    objConfiguration.SplitsLocation = GetLocation()
                    If Not objclsDisplayFile.GetCustomerSplitsView(objConfiguration.SplitsLocation, dsDisplay, strErrmsg) Then Exit Sub
                Case "View Customer Account"
                    ' The customer's detail lines, then its account summary lines.
                    Dim dsSummary As DataSet = Nothing
                    ' The Using block disposes the customer object as soon as both lookups have
                    ' returned.
                    Using objclsCustomer As New clsCustomer
                        If Not objclsCustomer.GetCustomerInquireMain(objConfiguration.ListReturnValue, dsDisplay, strErrmsg) Then Throw New Exception(strErrmsg)
                        ' dsSummary starts as Nothing and must come back filled, since it is read
                        ' two lines below.
                        If Not objclsCustomer.GetCustomerARSummary(objConfiguration.ListReturnValue, dsSummary, strErrmsg) Then Throw New Exception(strErrmsg)
                    End Using
                    strTable = "tblARinformation"
                    ' The summary rows are appended after the detail rows in one table, matched by
                    ' column name (chrLabel and chrValue), so the account appears as one list.
                    dsDisplay.Tables(strTable).Merge(dsSummary.Tables("tblARSummary"))
                Case "View Customer Notes"
                    blnPrint = False
                    Using objclsInvoice As New clsInvoice
                        If Not objclsInvoice.GetCustomerNotes(objConfiguration.NotesCustomerNumber, dsDisplay, strErrmsg) Then Throw New Exception(strErrmsg)
                    End Using
            End Select
            If Not blnPrint Then btnPrint.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            ' Reached when the selection name matches no case, which leaves an empty grid.
            If dsDisplay Is Nothing Then Exit Sub
            ' A view with no rows still binds its empty table after the message.
            If dsDisplay.Tables(strTable).Rows.Count = 0 Then
                Energy_Trac.MessageBox.Show("No Data Found.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            grdView.DataSource = dsDisplay.Tables(strTable)
            ' Only the account view has the chrLabel and chrValue columns, so only it is given
            ' these captions.
            If strTable = "tblARinformation" Then
                grvView.Columns("chrLabel").Caption = "Account"
                grvView.Columns("chrValue").Caption = "Value"
            End If
            grvView.BestFitColumns()
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            objclsDisplayFile.WriteLog("Fuel Tax: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & objclsDisplayFile.FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' The bookings or splits location picked from the locations that have them, "All Locations"
    ''' first; "*" (every location) when there are none or none is picked.
    ''' </summary>
    Private Function GetLocation() As String
        Dim dsLocations As DataSet = Nothing
        ' Any name other than "View Bookings" reads the splits locations.
        If objConfiguration.DataViewerSelectionName = "View Bookings" Then
            If Not objclsDisplayFile.GetBookingsLocations(dsLocations, strErrmsg) Then Return "*"
        ElseIf Not objclsDisplayFile.GetSplitsLocations(dsLocations, strErrmsg) Then
            Return "*"
        End If
        Dim tblLocations As DataTable = dsLocations.Tables("tblLocations")
        ' With no locations, no list is shown and every location is used.
        If tblLocations.Rows.Count = 0 Then Return "*"
        Dim drLoc As DataRow = tblLocations.NewRow
        drLoc("bp_no") = "*"
        drLoc("bpname") = "All Locations"
        ' "All Locations" is placed first with bp_no "*", so choosing it gives the same value as
        ' the fallbacks.
        tblLocations.Rows.InsertAt(drLoc, 0)
        ' The list shows its "Display-" columns.
        tblLocations.Columns.Add("Display-Location", GetType(String), "bp_no")
        tblLocations.Columns.Add("Display-Name", GetType(String), "bpname")
        Using frmLookup As New Lookup
            frmLookup.LookupDataTable = tblLocations
            frmLookup.DisplayMember = "bpname"
            frmLookup.ValueMember = "bp_no"
            frmLookup.MultiSelectionMode = False
            frmLookup.FormText = "Location Selection"
            frmLookup.ShowDialog()
        End Using
        ' A cancelled list means every location.
        If Not objConfiguration.ListItemSelected Then Return "*"
        Return Trim(objConfiguration.ListReturnValue)
    End Function

    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        Try
            ' The Finally restores the cursor even when printing fails.
            Me.Cursor = Cursors.WaitCursor
            Select Case objConfiguration.DataViewerSelectionName
                ' These three lists print through one preview screen, named by the selection;
                ' names matching no case here do nothing.
                Case "View Available Discounts", "View Terms Codes", "View Inventory Items"
                    Using frmPrint As New DataViewPrint
                        frmPrint.ReportName = objConfiguration.DataViewerSelectionName
                        frmPrint.ShowInTaskbar = False
                        frmPrint.ShowDialog()
                    End Using
                Case "View Bookings"
                    Using rpt As New ViewCustomerBookingsReport
                        rpt.ShowPrintStatusDialog = False
                        rpt.Print(objConfiguration.PrinterName)
                    End Using
                Case "View Special Pricing"
                    Using rpt As New ViewSpecialPricingReport(objConfiguration.DriverID)
                        rpt.ShowPrintStatusDialog = False
                        rpt.Print(objConfiguration.PrinterName)
                    End Using
                Case "View Customer Account"
                    ' The account report is built for the customer held in ListReturnValue, the
                    ' same one the grid shows.
                    Using rpt As New CustomerReport(objConfiguration.ListReturnValue)
                        rpt.ShowPrintStatusDialog = False
                        rpt.Print(objConfiguration.PrinterName)
                    End Using
            End Select
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            objclsDisplayFile.WriteLog("Fuel Tax: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & objclsDisplayFile.FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub FuelTax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If objConfiguration.ShowShortCutKey Then
            If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
            ' F4 prints only while the button is visible, so the views that hid Print cannot print
            ' by key.
            If e.KeyCode = Keys.F4 AndAlso btnPrint.Visibility <> DevExpress.XtraBars.BarItemVisibility.Never Then btnPrint.PerformClick()
        End If
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub FuelTax_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Releases the display-file object made with the form; it is not used after this.
        objclsDisplayFile.Dispose()
    End Sub
End Class
