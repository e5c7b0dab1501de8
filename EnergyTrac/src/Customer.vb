''' <summary>
''' A customer's detail, opened from the customer search for the chosen CustomerID. For a
''' receipt (ReceivePayment) the search reads the payment back from the properties below once the
''' screen closes; AcceptCustomer stays False until a payment is accepted. ReceiptTable holds the
''' customer's receipt name row (CName) and the payment type code and check/card number (tblReceipt).
''' </summary>
Public Class Customer

    ''' <summary>
    ''' Set by the caller before the screen is shown; it is trimmed only for the title, and passed
    ''' as it stands to every lookup.
    ''' </summary>
    Private strCustomerID As String = ""
    Private blnIsFromInvoice As Boolean
    Private blnReceivePayment As Boolean
    ''' <summary>
    ''' Becomes True only at the end of a successful accept, just before the screen closes, so any
    ''' other way of closing (Cancel, Esc, the window's close box, or an error during accept) leaves
    ''' it False.
    ''' </summary>
    Private blnAcceptCustomer As Boolean
    ''' <summary>
    ''' Created afresh at load only in payment mode, so it stays Nothing when the screen is used for
    ''' inquiry alone; accept adds the tblReceipt table to it.
    ''' </summary>
    Private dsReceiptTable As DataSet
    ''' <summary>
    ''' Filled only by accept, as "0.00"-formatted text, so they are Nothing until AcceptCustomer is
    ''' True.
    ''' </summary>
    Private strAmountToAllocate, strPaymentType, strDiscountAmount As String
    ''' <summary>
    ''' Loaded from the customer's CName row; the name is cleared at accept when a different
    ''' department is typed.
    ''' </summary>
    Private strDistributionLoc, strDistributionName As String
    ''' <summary>
    ''' strDefaultTerms and strTermsName come from the CName row at load, while strTerms is written
    ''' only at accept from what is in the terms box.
    ''' </summary>
    Private strTerms, strDefaultTerms, strTermsName As String
    ''' <summary>
    ''' Used for the detail and account lookups and for the error log of both event handlers.
    ''' </summary>
    Private objCustomer As New RenroRia.clsCustomer
    ''' <summary>
    ''' Used only to fetch the CName row for a receipt.
    ''' </summary>
    Private objInvoice As New RenroRia.clsInvoice

    Public Property CustomerID() As String
        Get
            Return strCustomerID
        End Get
        Set(ByVal value As String)
            strCustomerID = value
        End Set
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

    ''' <summary>
    ''' The caller should check this before reading the payment properties, because they are only
    ''' filled when it is True.
    ''' </summary>
    Public ReadOnly Property AcceptCustomer() As Boolean
        Get
            Return blnAcceptCustomer
        End Get
    End Property

    ''' <summary>
    ''' Holds the CName table from load and, after accept, a tblReceipt table with one row.
    ''' </summary>
    Public ReadOnly Property ReceiptTable() As DataSet
        Get
            Return dsReceiptTable
        End Get
    End Property

    Public ReadOnly Property AmountToAllocate() As String
        Get
            Return strAmountToAllocate
        End Get
    End Property

    Public ReadOnly Property PaymentType() As String
        Get
            Return strPaymentType
        End Get
    End Property

    Public ReadOnly Property DiscountAmount() As String
        Get
            Return strDiscountAmount
        End Get
    End Property

    Public ReadOnly Property DistributionLoc() As String
        Get
            Return strDistributionLoc
        End Get
    End Property

    Public ReadOnly Property DistributionName() As String
        Get
            Return strDistributionName
        End Get
    End Property

    Public ReadOnly Property Terms() As String
        Get
            Return strTerms
        End Get
    End Property

    Public ReadOnly Property DefaultTerms() As String
        Get
            Return strDefaultTerms
        End Get
    End Property

    Public ReadOnly Property TermsName() As String
        Get
            Return strTermsName
        End Get
    End Property

    ''' <summary>
    ''' Shows the customer's detail and accounts receivable; for a payment it also fills the
    ''' payment entry with the customer's billing department and terms.
    ''' </summary>
    Private Sub Customer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One DataSet receives both lookups, so it ends up holding tblARinformation and
        ' tblARSummary side by side.
        Dim dsDetail As New DataSet
        Dim strErrMsg As String = ""
        Try
            Me.Text = "Customer " & Trim(strCustomerID)
            lblTitle.Text = Me.Text
            ' A False return is turned into an exception, so the Catch shows and logs the message,
            ' and the screen stays open with whatever was filled before the failure.
            If Not objCustomer.GetCustomerInquireMain(strCustomerID, dsDetail, strErrMsg) Then Throw New Exception(strErrMsg)
            lblDetail.Text = LabelLines(dsDetail.Tables("tblARinformation"))
            If Not objCustomer.GetCustomerARSummary(strCustomerID, dsDetail, strErrMsg) Then Throw New Exception(strErrMsg)
            lblARSummary.Text = LabelLines(dsDetail.Tables("tblARSummary"))

            ' The payment group and Accept are shown only for a receipt; for a plain inquiry the
            ' screen is read-only.
            grpPayment.Visible = blnReceivePayment
            btnAccept.Visibility = IIf(blnReceivePayment, DevExpress.XtraBars.BarItemVisibility.Always, DevExpress.XtraBars.BarItemVisibility.Never)
            If blnReceivePayment Then btnClose.Caption = "Cancel"
            ' The prefixes are added after Close may have been renamed, so in payment mode the
            ' caption reads "Esc - Cancel".
            If objConfiguration.ShowShortCutKey Then
                btnClose.Caption = "Esc - " & btnClose.Caption
                btnAccept.Caption = "F2 - " & btnAccept.Caption
            End If
            If blnReceivePayment Then
                dsReceiptTable = New DataSet
                If Not objInvoice.GetCustomerNameForRecriptofpayment(strCustomerID, dsReceiptTable, strErrMsg) Then Throw New Exception(strErrMsg)
                ' With no row, the department and terms fields stay Nothing and their boxes stay
                ' blank, but the payment can still be entered.
                If dsReceiptTable.Tables("CName").Rows.Count > 0 Then
                    With dsReceiptTable.Tables("CName").Rows(0)
                        strDistributionLoc = Trim(.Item("bldept"))
                        txtDistribution.Text = strDistributionLoc
                        strDistributionName = Trim(.Item("DeptName"))
                        strDefaultTerms = Trim(.Item("terms"))
                        txtTerms.Text = strDefaultTerms
                        strTermsName = Trim(.Item("TermsName"))
                    End With
                End If
                ' The first payment type is selected by default; its index plus one becomes the
                ' PayTypeCode at accept.
                cboPaymentType.SelectedIndex = 0
                txtAmount.Focus()
            End If
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            objCustomer.WriteLog("Customer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & objCustomer.FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' The chrLabel/chrValue rows as one "label: value" line each.
    ''' </summary>
    Private Function LabelLines(ByVal dtLines As DataTable) As String
        ' An empty table gives an empty string.
        Dim strLines As String = ""
        For Each drLine As DataRow In dtLines.Rows
            ' A blank label yields a line with the value alone; for example, a label "Balance"
            ' with a value " 12.50 " yields "Balance: 12.50" followed by CRLF.
            If Trim(drLine("chrLabel").ToString) <> "" Then strLines &= Trim(drLine("chrLabel").ToString) & ": "
            strLines &= Trim(drLine("chrValue").ToString) & vbCrLf
        Next
        Return strLines
    End Function

    ''' <summary>
    ''' Takes the payment: the amount must be a number above zero and the discount blank or a
    ''' number. The search reads the payment back from the properties once this screen closes.
    ''' </summary>
    Private Sub btnAccept_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAccept.ItemClick
        Try
            ' OrElse stops at IsNumeric, so CDec is never reached for text like "abc"; "0" and
            ' "-5" are rejected too, under the same message.
            If Not IsNumeric(txtAmount.Text) OrElse CDec(txtAmount.Text) <= 0 Then
                Energy_Trac.MessageBox.Show("The payment amount is not a number. Please enter the amount received.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtAmount.Focus()
                Exit Sub
            End If
            ' A blank discount is allowed, and Val turns it into 0, so it is stored as "0.00".
            If Trim(txtDiscount.Text) <> "" AndAlso Not IsNumeric(txtDiscount.Text) Then
                Energy_Trac.MessageBox.Show("The discount is not a number. If there is no discount, enter a zero. Please try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtDiscount.Focus()
                Exit Sub
            End If
            ' For example, "25" is stored as "25.00" and "12.345" as "12.35".
            strAmountToAllocate = Format(CDec(txtAmount.Text), "0.00")
            strDiscountAmount = Format(Val(txtDiscount.Text), "0.00")
            strPaymentType = cboPaymentType.Text
            ' A department or terms typed over the customer's own has its name looked up when the
            ' receipt is printed.
            If Trim(txtDistribution.Text) <> strDistributionLoc Then strDistributionName = ""
            ' The comparison on the line above must run before this overwrite, because it compares
            ' against the department loaded at start.
            strDistributionLoc = Trim(txtDistribution.Text)
            If Trim(txtTerms.Text) <> strDefaultTerms Then strTermsName = ""
            strTerms = Trim(txtTerms.Text)

            ' Adds the table under a fixed name to the DataSet made at load; the screen closes
            ' straight after, so the add runs once per screen.
            Dim dtReceipt As DataTable = dsReceiptTable.Tables.Add("tblReceipt")
            dtReceipt.Columns.Add("PayTypeCode", GetType(String))
            dtReceipt.Columns.Add("CheckCardNo", GetType(String))
            ' The code is the 1-based position of the chosen payment type, so the second entry
            ' gives "2".
            dtReceipt.Rows.Add(CStr(cboPaymentType.SelectedIndex + 1), Trim(txtCheckCardNo.Text))
            ' Set only after every value is stored, so an exception above leaves AcceptCustomer
            ' False.
            blnAcceptCustomer = True
            Me.Close()
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            objCustomer.WriteLog("Customer: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & objCustomer.FindLineNumber(ex))
        End Try
    End Sub

    Private Sub Customer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Esc always closes, which in payment mode means Cancel, leaving AcceptCustomer False.
        If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
        ' F2 works only in payment mode, matching when the Accept button is visible.
        If e.KeyCode = Keys.F2 AndAlso blnReceivePayment Then btnAccept.PerformClick()
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
