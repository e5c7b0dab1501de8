' Lets a user find a customer by search text, by today's routes or by recent activity, shows the
' matches in a grid, and hands the chosen row back to the screen that opened it. The mode flags
' IsFromInvoice and ReceivePayment, plus objConfiguration.EditFormName read at load, decide what
' selecting does. The invoice path writes the choice into objConfiguration and closes. The payment
' path opens the Customer form modally and copies its results into this form's properties, and the
' normal path just opens the Customer form. Every handler catches its own exceptions, shows the
' message, and appends it through WriteLog, which opens a daily log file, writes one entry and
' closes it again; FindLineNumber adds a line number taken from the exception's stack trace.
Imports RenroRia
Imports System.IO

''' <summary>
''' Callers set IsFromInvoice or ReceivePayment before showing the form, then read the selection
''' back from objConfiguration or from the properties below once it closes.
''' </summary>
Public Class CustomerSearch
    Inherits Energy_Trac._Base

    ''' <summary>
    ''' Shared by every instance: OpenFile replaces both on each log write and CloseFile closes
    ''' them, so they hold a live writer only during a WriteLog call.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    ''' <summary>
    ''' Receives the error text from the data calls that take it by reference; the text, route and
    ''' recent searches throw it as the exception message when such a call returns False.
    ''' </summary>
    Private strErrMsg As String = ""
    ''' <summary>
    ''' Used for the text search in btnSearch_Click and disposed in the FormClosing handler.
    ''' </summary>
    Private objCustomer As New RenroRia.clsCustomer
    Private boolSelectCustomer As Boolean
    Private blnIsFromInvoice As Boolean
    Private blnReceivePayment As Boolean
    ''' <summary>
    ''' Filled by GetRouteListCount in CheckRoutes, which treats any count above zero as routes
    ''' existing.
    ''' </summary>
    Private intRecordCount As Integer
    ''' <summary>
    ''' Sort key passed to the route list query; falls back to "Name" when no stored value is
    ''' usable.
    ''' </summary>
    Private strCurrentRouteSortOrder As String = ""
    ''' <summary>
    ''' Receipt data taken from the Customer dialog in payment mode and exposed read-only through
    ''' ReceiptTable.
    ''' </summary>
    Private dsReceiptTable1 As DataSet
    Private blnAcceptCustomer As Boolean
    Private strDiscountAmount, strDistributionLoc, strDistributionName As String
    Private strTermsName, strTerms, strDefaultterm As String
    Private strPaymentType, strAmountToAllocate, strCustomerName, strToAllocate As String

    'setting properties
    Public Property DefaultTerms() As String
        Get
            Return strDefaultterm
        End Get
        Set(ByVal value As String)
            strDefaultterm = value
        End Set
    End Property

    ''' <summary>
    ''' This and the other term, distribution and discount values are copied from the Customer
    ''' dialog in btnSelectCustomer_Click when ReceivePayment is set, so a caller reads them after
    ''' this form closes; inside this class the fields are assigned directly, not through these
    ''' setters.
    ''' </summary>
    Public Property DistributionLoc() As String
        Get
            Return strDistributionLoc
        End Get
        Set(ByVal value As String)
            strDistributionLoc = value
        End Set
    End Property

    Public Property DistributionName() As String
        Get
            Return strDistributionName
        End Get
        Set(ByVal value As String)
            strDistributionName = value
        End Set
    End Property



    Public Property TermsName() As String
        Get
            Return strTermsName
        End Get
        Set(ByVal value As String)
            strTermsName = value
        End Set
    End Property

    Public Property Terms() As String
        Get
            Return strTerms
        End Get
        Set(ByVal value As String)
            strTerms = value
        End Set
    End Property


    Public Property AcceptCustomer() As Boolean
        Get
            ' True only when the Customer dialog reported the customer as accepted; in payment
            ' mode it also decides whether this form closes after a selection.
            Return blnAcceptCustomer
        End Get
        Set(ByVal value As Boolean)
            blnAcceptCustomer = value
        End Set
    End Property

    Public Property DiscountAmount() As String
        Get
            Return strDiscountAmount
        End Get
        Set(ByVal value As String)
            strDiscountAmount = value
        End Set
    End Property

    'Receipt Table
    Public ReadOnly Property [ReceiptTable]() As DataSet
        Get
            ' The field is set only in btnSelectCustomer_Click from the Customer dialog, so it
            ' stays Nothing until a payment-mode selection has been made.
            Return dsReceiptTable1
        End Get
    End Property


    Public Property IsFromInvoice() As Boolean
        Get
            Return blnIsFromInvoice
        End Get
        Set(ByVal value As Boolean)
            blnIsFromInvoice = value
        End Set
    End Property

    Public Property ReceivePayment() As Boolean
        Get
            Return blnReceivePayment
        End Get
        Set(ByVal value As Boolean)
            blnReceivePayment = value
        End Set
    End Property

    Public ReadOnly Property PaymentType() As String
        Get
            ' Filled from the Customer dialog in payment mode and Nothing before that, since no
            ' setter is offered.
            Return strPaymentType
        End Get
    End Property


    Public Property AmountToAllocate() As String
        Get
            Return strAmountToAllocate
        End Get
        Set(ByVal value As String)
            strAmountToAllocate = value
        End Set
    End Property

    Public Property CustomerName() As String
        Get
            ' Set from the grid's "Customer Name" cell on the normal and payment selection paths,
            ' not on the invoice path, which returns the name through
            ' objConfiguration.ListReturnText instead.
            Return strCustomerName
        End Get
        Set(ByVal value As String)
            strCustomerName = value
        End Set
    End Property

    Public Property ToAllocate() As String
        Get
            Return strToAllocate
        End Get
        Set(ByVal value As String)
            strToAllocate = value
        End Set
    End Property



    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        '*******************************************************************
        'Purpose:  Retrieve a list of customers 
        'Tables:   
        'Columns:  
        'Criteria:
        'Called By:    
        'Created:   03/29/2012
        'Updated:   
        '*******************************************************************
        Dim dsCustomerList As New DataSet
        Dim dsSearchCustomer As New DataSet
        Dim dvCustomer As New DataView

        Try
            GridView1.Focus()
            Me.Cursor = Cursors.WaitCursor
            ' Only whitespace counts as blank: the text is trimmed for this check but passed
            ' untrimmed to Customer_GetList.
            If txtFindCustomer.Text.Trim.Length = 0 Then
                Energy_Trac.MessageBox.Show("Search criteria should not be blank. Please enter search criteria", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtFindCustomer.Focus()
            Else
                ' Customer_GetList fills the dataset with a table named CustomerList; a False
                ' return becomes an exception carrying strErrMsg, which the Catch shows and logs.
                If Not objCustomer.Customer_GetList(txtFindCustomer.Text, dsCustomerList, strErrMsg) Then Throw New Exception(strErrMsg)
                ' An empty result clears the grid and then throws, so "No Data Found." reaches the
                ' user through the same error box and is also written to the log.
                If dsCustomerList.Tables("CustomerList").Rows.Count = 0 Then
                    grdFindCustomer.DataSource = Nothing
                    GridView1.BestFitColumns()
                    GridView1.OptionsView.ColumnAutoWidth = True
                    txtFindCustomer.Focus()
                    Throw New Exception("No Data Found.")
                Else
                    dvCustomer = dsCustomerList.Tables("CustomerList").DefaultView
                    dvCustomer.Sort = "Customer Name ASC"
                    ' Sorting the default view and copying it with ToTable binds the grid to a
                    ' new, already ordered table that is separate from dsCustomerList, which the
                    ' Finally block disposes.
                    grdFindCustomer.DataSource = dvCustomer.ToTable()
                End If
            End If
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        Finally
            ' Runs on every exit, including the no-data throw, so the wait cursor set above is
            ' restored.
            If Not dsCustomerList Is Nothing Then dsCustomerList.Dispose()
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'Closes the Customer Search
        Try
            ' In payment mode the caller is waiting for a customer, so closing asks first;
            ' answering No leaves the form open and nothing changes.
            If blnReceivePayment Then
                If Energy_Trac.MessageBox.Show("You have not chosen a customer, and the payment process cannot continue." & vbCrLf & _
                                                   "Do you want to cancel the payment now?", "Warning", _
                                                       MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                    Me.Close()
                    Me.Dispose()
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception

            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try

    End Sub

    Private Sub btnSelectCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCustomer.Click
        '*******************************************************************
        'Purpose:  Select the customer
        'Tables:   
        'Columns:  
        'Criteria:
        'Called By:    
        'Created:   03/29/2012
        'Updated:   
        '*******************************************************************
        Dim frmCustomer As New Customer
        Dim strCustID As String
        Dim intRow As Integer

        Try

            Me.Cursor = Cursors.WaitCursor
            strCustID = ""

            ' With no results bound, the only feedback is for an empty search box; if text is
            ' present but nothing is bound, the click does nothing.
            If grdFindCustomer.DataSource Is Nothing Then
                If txtFindCustomer.Text.Length = 0 Then
                    Energy_Trac.MessageBox.Show("Search criteria should not be blank. Please enter search criteria", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    txtFindCustomer.Focus()
                    Exit Sub
                End If
            Else
                intRow = GridView1.FocusedRowHandle
                ' A negative handle means no data row is focused, for example the auto-filter row
                ' turned on in Load, so nothing is returned.
                If intRow < 0 Then Exit Sub
                ' Invoice path: the choice goes back through objConfiguration rather than through
                ' this form's properties, and the Customer form is never shown.
                If blnIsFromInvoice Then
                    frmCustomer.IsFromInvoice = True
                    objConfiguration.ListItemSelected = True
                    objConfiguration.ListReturnValue = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "cust_id")
                    objConfiguration.ListReturnText = GridView1.GetRowCellDisplayText(GridView1.FocusedRowHandle, "Customer Name")

                    ' The AR customer fields are filled only when ARCustomerChanged is set and are
                    ' otherwise cleared; the name drops every asterisk, so a display text of
                    ' "Name*" is stored as "Name".
                    If objConfiguration.ARCustomerChanged Then
                        objConfiguration.ARCustomerNumber = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "cust_id")
                        objConfiguration.ARCustomerName = Replace(objConfiguration.ListReturnText, "*", "")
                    Else
                        objConfiguration.ARCustomerNumber = ""
                        objConfiguration.ARCustomerName = ""
                    End If

                    ' Close then Dispose ends this form at once; the Finally block still runs
                    ' afterwards and disposes frmCustomer.
                    Me.Close()
                    Me.Dispose()
                Else
                    'Normal 

                    If Not IsDBNull(GridView1.GetDataRow(intRow)("cust_id").ToString) Then
                        frmCustomer.CustomerID = GridView1.GetDataRow(intRow)("cust_id").ToString
                    Else
                        frmCustomer.CustomerID = 0
                    End If

                    If Not IsDBNull(GridView1.GetDataRow(intRow)("cust_id").ToString) Then
                        ' The same cust_id string goes to both the Customer form and
                        ' objConfiguration.ListReturnValue, so the caller can read the choice
                        ' without a reference to the Customer form.
                        objConfiguration.ListReturnValue = GridView1.GetDataRow(intRow)("cust_id").ToString
                    Else
                        objConfiguration.ListReturnValue = 0
                    End If

                    If Not IsDBNull(GridView1.GetDataRow(intRow)("Customer Name").ToString) Then
                        strCustomerName = GridView1.GetDataRow(intRow)("Customer Name").ToString
                    Else
                        strCustomerName = 0
                    End If

                    ' Payment path: Customer is shown modally and, once it returns, each of its
                    ' outcome values is copied into this form's fields so callers can read them
                    ' through this form's properties after frmCustomer is disposed in Finally.
                    If blnReceivePayment Then
                        frmCustomer.ReceivePayment = True
                        frmCustomer.ShowDialog()
                        strAmountToAllocate = frmCustomer.AmountToAllocate
                        dsReceiptTable1 = frmCustomer.ReceiptTable
                        strPaymentType = frmCustomer.PaymentType
                        blnAcceptCustomer = frmCustomer.AcceptCustomer
                        strDiscountAmount = frmCustomer.DiscountAmount
                        strDistributionLoc = frmCustomer.DistributionLoc
                        strDistributionName = frmCustomer.DistributionName
                        strTerms = frmCustomer.Terms
                        strDefaultterm = frmCustomer.DefaultTerms
                        strTermsName = frmCustomer.TermsName


                        ' Only an accepted customer closes this form; otherwise the search stays
                        ' open so the user can pick another row or cancel the payment.
                        If blnAcceptCustomer Then
                            Me.Close()
                            Me.Dispose()
                        End If
                    Else
                        ' Normal path: the Customer form opens for the chosen ID, and this form
                        ' stays open after it closes.
                        frmCustomer.ShowDialog()
                    End If
                End If
            End If
        Catch ex As Exception

            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        Finally
            ' Runs after every path, including the Exit Sub returns inside the Try, so the
            ' Customer form created at the top is always disposed.
            If Not frmCustomer Is Nothing Then frmCustomer.Dispose()
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Sub btnNewCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCustomer.Click
        '*******************************************************************
        'Purpose:  Create a new customer
        'Tables:   
        'Columns:  
        'Criteria:
        'Called By:    
        'Created:   03/30/2012
        'Updated:   
        '*******************************************************************

        Try
            ' The grid and search box are cleared before any checks, so even a refused or declined
            ' new-customer request loses the current results.
            grdFindCustomer.DataSource = Nothing
            txtFindCustomer.Text = ""

            ' Outside invoice mode Load hides this button, and the click only clears the results.
            If IsFromInvoice Then
                ' A ChargeNew setting of "N" forbids the option; any other value goes on to ask
                ' for confirmation.
                If objConfiguration.ChargeNew = "N" Then
                    Energy_Trac.MessageBox.Show("You are not allowed to charge to a" & vbCrLf & "new customer.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                Else
                    If Energy_Trac.MessageBox.Show("You have selected the new customer option. Is this correct?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then

                        objConfiguration.ListItemSelected = True
                        ' Returns the fixed value "9999999999" with the text "New Customer" in
                        ' place of a real cust_id; answering No leaves the form open with nothing
                        ' returned.
                        objConfiguration.ListReturnValue = "9999999999"
                        objConfiguration.ListReturnText = "New Customer"
                        Me.Close()
                    End If
                End If
            End If

        Catch ex As Exception

            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try

    End Sub

    Private Sub CustomerSearch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '*******************************************************************
        'Purpose:  release the object 
        'Tables:   
        'Columns:  
        'Criteria:
        'Called By:    
        'Created:   03/29/2012
        'Updated:   
        '*******************************************************************
        Try
            ' Releases the clsCustomer used by btnSearch_Click; a failure here is only logged,
            ' with no message box, as the form is already closing.
            If Not objCustomer Is Nothing Then objCustomer.Dispose()
        Catch ex As Exception
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try

    End Sub

    Private Sub CustomerSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Function-key shortcuts work only when ShowShortCutKey is set; Load prefixes the same
            ' keys to the button captions under the same setting.
            If objConfiguration.ShowShortCutKey Then
                If e.KeyCode = Keys.F2 Then
                    btnSelectCustomer.PerformClick()
                End If
                If e.KeyCode = Keys.F3 Then
                    btnSearch.PerformClick()
                End If
                If e.KeyCode = Keys.F4 Then
                    btnNewCustomer.PerformClick()
                End If
                If e.KeyCode = Keys.F6 Then
                    btnRoute.PerformClick()
                End If

                If e.KeyCode = Keys.F8 Then
                    btnRecent.PerformClick()
                End If
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                If e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                End If
            End If

            ' Enter is handled whatever that setting is: in the search box it runs the search,
            ' elsewhere it selects the focused row.
            If e.KeyCode = Keys.Enter Then
                If txtFindCustomer.IsEditorActive Then
                    btnSearch.PerformClick()
                Else
                    If GridView1.RowCount > 0 Then
                        ' When the grid itself has focus on a non-data row, such as the
                        ' auto-filter row, Enter does nothing; with focus on any other control it
                        ' still selects.
                        If grdFindCustomer.IsFocused And GridView1.FocusedRowHandle < 0 Then
                        Else
                            btnSelectCustomer.PerformClick()
                        End If
                    Else 'no data to display
                        ' With no data source bound this reaches btnSelectCustomer_Click's
                        ' unbound-grid branch, which prompts for search text when the box is
                        ' empty.
                        btnSelectCustomer.PerformClick()
                    End If
                End If
            End If

        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try
    End Sub

    Private Sub CustomerSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '****************************************************************
        'Purpose:  Open the form     
        'Tables:   
        'Columns:  
        'Criteria:
        'Called By:    
        'Created:  03/29/2012
        'Updated:  
        '****************************************************************
        Dim objcustomer As New Customer
        Dim objInvoice As Invoice
        Dim objCustomerHistory As CustomerHistory
        Try
            ' The auto-filter row gives the grid a row with a negative handle, which the select
            ' and Enter logic skip.
            GridView1.OptionsView.ShowAutoFilterRow = True
            ' New Customer is offered only in invoice mode, matching btnNewCustomer_Click, which
            ' acts only then.
            If IsFromInvoice Then
                Me.btnNewCustomer.Visible = True
                Me.lcibtnNewCustomer.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Else
                Me.btnNewCustomer.Visible = False
                Me.lcibtnNewCustomer.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
            ' EditFormName may open a companion form next to this one; "CustomerSearch" and any
            ' unmatched name open nothing.
            Select Case objConfiguration.EditFormName
                Case "CustomerSearch"
                Case "InvoiceCustomer"
                    objInvoice = New Invoice
                    objInvoice.Show()
                Case "CustomerInquireInv"
                    objCustomerHistory = New CustomerHistory
                    objCustomerHistory.Show()
            End Select
            ' Receipt-payment mode renames Close to a cancel caption and sizes its layout item to
            ' fit the longer text, with 10 extra pixels of maximum width.
            If objConfiguration.EditFormName = "ReceiptPayment" Then

                If objConfiguration.ShowShortCutKey Then
                    btnClose.Text = "Esc - Cancel Payment"
                    Using gClose As Graphics = btnClose.CreateGraphics
                        lcibtnClose.MaxSize = btnClose.CalcBestFit(gClose)
                        lcibtnClose.MaxSize = New Size(lcibtnClose.MaxSize.Width + 10, lcibtnClose.MaxSize.Height)
                        lcibtnClose.MinSize = btnClose.CalcBestFit(gClose)
                        btnClose.Size = btnClose.CalcBestFit(gClose)
                    End Using
                    ' These prefixes match the keys handled in CustomerSearch_KeyDown.
                    btnSearch.Text = "F3 - " & btnSearch.Text
                    btnSelectCustomer.Text = "F2 - " & btnSelectCustomer.Text
                    btnRoute.Text = "F6 - " & btnRoute.Text
                    btnRecent.Text = "F8 - " & btnRecent.Text
                    btnNewCustomer.Text = "F4 - " & btnNewCustomer.Text
                    btnHelp.Text = "F1 - " & btnHelp.Text
                Else
                    btnClose.Text = "Cancel Payment"
                    Using gClose As Graphics = btnClose.CreateGraphics
                        btnClose.Size = btnClose.CalcBestFit(gClose)
                    End Using
                End If
                ' Clearing EditFormName consumes the payment mode so a later opening of this form
                ' does not inherit it; the other branches leave the value unchanged.
                objConfiguration.EditFormName = ""
            Else
                If objConfiguration.ShowShortCutKey Then
                    btnClose.Text = "Esc - Close"
                    Using gClose As Graphics = btnClose.CreateGraphics
                        btnClose.Size = btnClose.CalcBestFit(gClose)
                    End Using
                    btnSearch.Text = "F3 - " & btnSearch.Text
                    btnSelectCustomer.Text = "F2 - " & btnSelectCustomer.Text
                    btnRoute.Text = "F6 - " & btnRoute.Text
                    btnRecent.Text = "F8 - " & btnRecent.Text
                    btnNewCustomer.Text = "F4 - " & btnNewCustomer.Text
                    btnHelp.Text = "F1 - " & btnHelp.Text
                Else
                    btnClose.Text = "Close"
                    Using gClose As Graphics = btnClose.CreateGraphics
                        btnClose.Size = btnClose.CalcBestFit(gClose)
                    End Using
                End If
            End If
            txtFindCustomer.Focus()
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        Finally
            If Not objcustomer Is Nothing Then objcustomer.Dispose()

        End Try

    End Sub

    Private Function CheckRoutes() As Boolean
        '*******************************************************************
        'Purpose:  Checks for routes
        'Tables:   
        'Columns:  
        'Criteria: Active and RunToday 
        'Called By:    
        'Created:  03/28/2012
        'Updated:  
        '*******************************************************************

        Try
            ' GetRouteListCount writes the count into intRecordCount; a False return is turned
            ' into a fixed message rather than strErrMsg.
            If Not objConfiguration.GetRouteListCount(intRecordCount, strErrMsg) Then Throw New Exception("An error has occurred selecting the route data count.")
            If intRecordCount > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            ' A failure also returns False, so the route search then reports that no routes were
            ' selected after this error box.
            Return False
        End Try

    End Function

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoute.Click
        '*******************************************************************
        'Purpose:  Retrieve a list of customers based by their routes
        'Tables:   
        'Columns:  
        'Criteria:
        'Called By:    
        'Created:  03/29/2012
        'Updated:   
        '*******************************************************************
        Dim dsSearchCustomer As New DataSet
        Try
            ' RouteSelected is set before anything else and stays True even when no routes exist
            ' or the query fails.
            objConfiguration.RouteSelected = True
            GridView1.Focus()
            Me.Cursor = Cursors.WaitCursor

            If CheckRoutes() Then
                'Get route sort order
                If objConfiguration.LastRouteSortOrder IsNot Nothing Then
                    ' The stored sort order is reused when present; otherwise "Name" is both used
                    ' and persisted through UpdateRouteSortOrder.
                    strCurrentRouteSortOrder = objConfiguration.LastRouteSortOrder.Trim
                Else
                    strCurrentRouteSortOrder = "Name"
                    UpdateRouteSortOrder(strCurrentRouteSortOrder)
                End If

                ' Also catches a stored value that is blank once trimmed: "  " becomes "", which
                ' is replaced by "Name" and saved.
                If strCurrentRouteSortOrder Is Nothing Or strCurrentRouteSortOrder.Trim = "" Then
                    strCurrentRouteSortOrder = "Name"
                    UpdateRouteSortOrder(strCurrentRouteSortOrder)
                End If

                ' The result table tblGetRouteSelectList is bound directly, without the sort
                ' applied to text-search results, so row order comes from the query and
                ' strCurrentRouteSortOrder.
                If Not objConfiguration.GetRouteSelectList(1, objConfiguration.HostType, "", strCurrentRouteSortOrder, dsSearchCustomer, strErrMsg) Then Throw New Exception(strErrMsg)
                If dsSearchCustomer.Tables("tblGetRouteSelectList").Rows.Count = 0 Then
                    grdFindCustomer.DataSource = Nothing
                    txtFindCustomer.Focus()
                    Throw New Exception("No Data Found.")
                Else
                    grdFindCustomer.DataSource = dsSearchCustomer.Tables("tblGetRouteSelectList")
                End If
            Else
                grdFindCustomer.DataSource = Nothing
                Energy_Trac.MessageBox.Show("No routes were selected for today." & vbCrLf & _
                                   "No search can be performed by routes.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception

            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        Finally
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Sub UpdateRouteSortOrder(ByVal strSortOrder As String)
        '**********************************************************************************
        'Purpose: Update the last route sort order
        'Tables: ETServiceRoute
        'Columns: LastRouteSortOrder
        'Criteria:
        'Called By:
        'Created: 03/21/2012
        'Updated:
        '**********************************************************************************

        Try
            ' A failed save shows and logs a fixed message instead of strErrMsg.
            If Not objConfiguration.UpdateRouteSortOrder(strSortOrder, strErrMsg) Then Throw New Exception("An error has occurred updating the route sort order.")

        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try
        ' Set outside the Try, so the in-memory sort order changes even when saving it failed, and
        ' later route searches in this session use it.
        objConfiguration.LastRouteSortOrder = strSortOrder

    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecent.Click
        '*******************************************************************
        'Purpose:  Retrieve a list recent customers 
        'Tables:   
        'Columns:  
        'Criteria: Customers who have had activity (order, invoice, payments) within this the configured amount
        '          in the Configuration.
        'Called By:    
        'Created:  03/29/2012
        'Updated:   
        '*******************************************************************
        Dim dsSearchCustomer As New DataSet


        Try
            GridView1.Focus()
            Me.Cursor = Cursors.WaitCursor


            ' Passes the configured RecentCustomerRange before the list is read; this call's
            ' return value is ignored, so only a failing GetRecentCustomerList raises an error.
            objConfiguration.GetRecentCustomers(objConfiguration.RecentCustomerRange)

            If Not objConfiguration.GetRecentCustomerList(dsSearchCustomer, strErrMsg) Then Throw New Exception(strErrMsg)
            If dsSearchCustomer.Tables("tblGetRecentCustomerList").Rows.Count = 0 Then
                grdFindCustomer.DataSource = Nothing
                txtFindCustomer.Focus()
                Throw New Exception("No Data Found.")
            Else
                ' Bound as returned, in the order the query produced.
                grdFindCustomer.DataSource = dsSearchCustomer.Tables("tblGetRecentCustomerList")
            End If

        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub SimpleButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        '*******************************************************************
        'Purpose:  Display the help documentation for this window.
        'Tables:   
        'Columns:  
        'Criteria: 
        'Called By:    
        'Created:   04/02/2012
        'Updated:   
        '*******************************************************************

        Try
            ' Opens the etcustsearch.htm topic of ETHelp.chm in the HelpFiles folder beside the
            ' executable; errors are logged without a message box.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etcustsearch.htm")
        Catch ex As Exception
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try
    End Sub

    Private Sub CustomerSearch_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown

    End Sub


    Private Sub RepositoryItemcheckEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemcheckEdit.Click
        Try
            ' Clicking the grid's check-box editor selects that row's customer the same way as the
            ' Select button.
            btnSelectCustomer.PerformClick()
        Catch ex As Exception
            WriteLog("Customer Search: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Public Sub OpenFile()
        Dim sFileName As String
        Try
            'Create the log directory if it does not exist yet
            If Not Directory.Exists(Application.StartupPath & "\ETLogs") Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' One file per day: the name uses the current short date with every "/" turned into
            ' "_", while date formats using other separators keep them unchanged.
            sFileName = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            ' An existing day file is appended to, so earlier entries are kept; otherwise it is
            ' created.
            If File.Exists(sFileName) Then
                fileStream = New FileStream(sFileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(sFileName, FileMode.Create, FileAccess.Write)
            End If
            ' The writer wraps the stream; CloseFile closes them in that order.
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub WriteLog(ByVal strComments As String)

        Try
            ' Each entry opens, writes and closes the file, so nothing stays buffered or open
            ' between entries; the writes rely on OpenFile having assigned streamWriter.
            OpenFile()
            ' An entry is the current time as a string, two spaces and the text, followed by a
            ' separator line.
            streamWriter.WriteLine(CType(Date.Now(), String) & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()

        Catch ex As Exception
            ' Logging errors are shown, not rethrown, so a failed log write does not propagate
            ' into the handler that called it.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    Public Sub CloseFile()
        Try
            ' Closing the StreamWriter flushes it and closes its underlying stream too, so the
            ' second Close has nothing left to do.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Public Function FindLineNumber(ByVal ex1 As System.Exception) As String

        Dim ST As StackTrace
        Dim SF As StackFrame
        Dim intlineNo As Integer
        Try
            ' Passing True asks for file and line information, which is present only when
            ' debugging symbols are available; without them GetFileLineNumber returns 0, so "0" is
            ' returned.
            ST = New StackTrace(ex1, True)
            ' The last frame of an exception's trace is the outermost method it passed through,
            ' which for these handlers is the method whose Catch called this, so the number points
            ' into that handler rather than where the exception began.
            SF = ST.GetFrame(ST.FrameCount - 1)
            intlineNo = SF.GetFileLineNumber
            Return Convert.ToString(intlineNo)
        Catch ex As Exception
            ' Any failure reading the trace yields this text instead of a number, so the log line
            ' still gets a value.
            Return "Line Number not found."
        End Try
    End Function

End Class
