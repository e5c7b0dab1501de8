Imports DevExpress.XtraReports.UI

''' <summary>
''' The customer route report printed from the customer route screen for the host, customer and
''' route customer chosen there. Its detail is not laid out yet: the report prints its title only.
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
    End Sub
End Class
