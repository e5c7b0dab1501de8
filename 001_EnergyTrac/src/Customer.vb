''' <summary>
''' A customer's detail, opened from the customer search for the chosen CustomerID. For a
''' receipt (ReceivePayment) the search reads the payment back from the properties below once the
''' screen closes; AcceptCustomer stays False until a payment is accepted. The detail and payment
''' entry are not written yet: the screen shows its title and Close.
''' </summary>
Public Class Customer

    Private strCustomerID As String = ""
    Private blnIsFromInvoice As Boolean
    Private blnReceivePayment As Boolean
    Private blnAcceptCustomer As Boolean
    Private dsReceiptTable As DataSet
    Private strAmountToAllocate, strPaymentType, strDiscountAmount As String
    Private strDistributionLoc, strDistributionName As String
    Private strTerms, strDefaultTerms, strTermsName As String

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

    Public ReadOnly Property AcceptCustomer() As Boolean
        Get
            Return blnAcceptCustomer
        End Get
    End Property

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

    Private Sub Customer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Customer " & Trim(strCustomerID)
        lblTitle.Text = Me.Text
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
