Imports RenroRia

''' <summary>
''' The customer information menu of Display Files. Each button opens the data viewer (FuelTax)
''' with its selection name; the account and the notes are a customer's, picked first from the
''' customer list; the history is the chosen customer's, opened with the customer search.
''' </summary>
Public Class MenuCustomerInfo

    Private Sub MenuCustomerInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If objConfiguration.ShowShortCutKey Then
            btnViewAccount.Text = " 1 - " & btnViewAccount.Text
            btnViewNotes.Text = " 2 - " & btnViewNotes.Text
            btnViewBookings.Text = " 3 - " & btnViewBookings.Text
            btnViewSplits.Text = " 4 - " & btnViewSplits.Text
            btnViewSpecialPricing.Text = " 5 - " & btnViewSpecialPricing.Text
            btnViewHistory.Text = " 6 - " & btnViewHistory.Text
            btnClose.Caption = "Esc - " & btnClose.Caption
        End If
    End Sub

    Private Sub MenuCustomerInfo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If objConfiguration.ShowShortCutKey Then
            If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then btnViewAccount.PerformClick()
            If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then btnViewNotes.PerformClick()
            If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then btnViewBookings.PerformClick()
            If e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then btnViewSplits.PerformClick()
            If e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then btnViewSpecialPricing.PerformClick()
            If e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then btnViewHistory.PerformClick()
            If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Picks a customer from every customer; True with its number in ListReturnValue.
    ''' </summary>
    Private Function SelectCustomer() As Boolean
        Dim dsCustomerList As DataSet = Nothing, strErrMsg As String = ""
        Using objCustomer As New clsCustomer, frmLookup As New Lookup
            If Not objCustomer.Customer_GetList("", dsCustomerList, strErrMsg) Then Throw New Exception(strErrMsg)
            If dsCustomerList.Tables("CustomerList").Rows.Count = 0 Then Throw New Exception("No Data Found.")
            ' The list shows its "Display-" columns.
            dsCustomerList.Tables("CustomerList").Columns.Add("Display-Customer #", GetType(String), "cust_id")
            dsCustomerList.Tables("CustomerList").Columns.Add("Display-Customer Name", GetType(String), "[Customer Name]")
            frmLookup.LookupDataTable = dsCustomerList.Tables("CustomerList")
            frmLookup.DisplayMember = "Customer Name"
            frmLookup.ValueMember = "cust_id"
            frmLookup.MultiSelectionMode = False
            frmLookup.FormText = "Customer Selection"
            frmLookup.ShowDialog()
        End Using
        Return objConfiguration.ListItemSelected
    End Function

    Private Sub ShowView(ByVal strSelectionName As String)
        Dim frmView As New FuelTax
        Try
            If strSelectionName = "View Customer Account" OrElse strSelectionName = "View Customer Notes" Then
                If Not SelectCustomer() Then Exit Sub
                objConfiguration.NotesCustomerNumber = objConfiguration.ListReturnValue
            End If
            objConfiguration.DataViewerSelectionName = strSelectionName
            Me.Cursor = Cursors.WaitCursor
            frmView.ShowInTaskbar = False
            frmView.ShowDialog()
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            frmView.Dispose()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnViewAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewAccount.Click
        ShowView("View Customer Account")
    End Sub

    Private Sub btnViewNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewNotes.Click
        ShowView("View Customer Notes")
    End Sub

    Private Sub btnViewBookings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewBookings.Click
        ShowView("View Bookings")
    End Sub

    Private Sub btnViewSplits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewSplits.Click
        ShowView("View Splits")
    End Sub

    Private Sub btnViewSpecialPricing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewSpecialPricing.Click
        ShowView("View Special Pricing")
    End Sub

    ''' <summary>
    ''' The chosen customer's history opens with the customer search (CustomerSearch_Load, under
    ''' the name "CustomerInquireInv"), both left open beside this menu; the name is cleared again
    ''' so the next search opens alone.
    ''' </summary>
    Private Sub btnViewHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewHistory.Click
        Try
            If Not SelectCustomer() Then Exit Sub
            objConfiguration.EditFormName = "CustomerInquireInv"
            Dim frmSearch As New CustomerSearch
            frmSearch.ShowInTaskbar = False
            frmSearch.Show()
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            objConfiguration.EditFormName = ""
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
