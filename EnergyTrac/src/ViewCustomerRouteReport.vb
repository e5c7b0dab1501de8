Imports DevExpress.XtraReports.UI

''' <summary>
''' The customer route report printed from the customer route screen for the host, customer and
''' route customer chosen there: the customer's tanks on today's routes (GetCustomerRouteView).
''' </summary>
Public Class ViewCustomerRouteReport
    Private strHostName As String
    Private strCustomerID As String
    Private strRouteCustomerID As String

    Public Sub New(ByVal strHostName As String, ByVal strCustomerID As String, ByVal strRouteCustomerID As String)
        MyBase.New()
        InitializeComponent()
        Me.strHostName = strHostName
        Me.strCustomerID = strCustomerID
        Me.strRouteCustomerID = strRouteCustomerID
        Dim dsCustomerTankInfo As DataSet = Nothing, strErrMsg As String = ""
        Using objCustomer As New RenroRia.clsCustomer
            If Not objCustomer.GetCustomerRouteView(strHostName, strCustomerID, strRouteCustomerID, dsCustomerTankInfo, strErrMsg) Then Throw New Exception(strErrMsg)
        End Using
        Me.DataSource = dsCustomerTankInfo
    End Sub
End Class
