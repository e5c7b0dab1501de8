Imports DevExpress.XtraReports.UI

''' <summary>
''' The route list printed from the degree-day route view, for will-call or not and in the route
''' order chosen there. Its detail is not laid out yet: the report prints its title only.
''' </summary>
Public Class RouteList
    Private intWillCall As Integer
    Private strRouteOrder As String

    Public Sub New(ByVal intWillCall As Integer, ByVal strRouteOrder As String)
        MyBase.New()
        InitializeComponent()
        Me.intWillCall = intWillCall
        Me.strRouteOrder = strRouteOrder
    End Sub
End Class
