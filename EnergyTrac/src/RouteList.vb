Imports DevExpress.XtraReports.UI

''' <summary>
''' The route list printed from the degree-day route view, for will-call or not and in the route
''' order chosen there: the routeviewReportDs layout without the delivery addresses and special
''' instructions, over the same GetRouteViewDSXr rows.
''' </summary>
Public Class RouteList
    Private intWillCall As Integer
    Private strRouteOrder As String

    Public Sub New(ByVal intWillCall As Integer, ByVal strRouteOrder As String)
        MyBase.New()
        InitializeComponent()
        Me.intWillCall = intWillCall
        Me.strRouteOrder = strRouteOrder
        GetRouteViewDSXrTableAdapter.GetData(intWillCall, Startup.objConfiguration.HostType, strRouteOrder)
        XrLabel33.Text = Trim(Startup.objConfiguration.DriverID) & Space(1) & Trim(Startup.objConfiguration.DriverName)
        XrLabel34.Text = Trim(CStr(DateTime.Now.Month)) & "/" & Trim(CStr(DateTime.Now.Day)) & "/" & Trim(CStr(DateTime.Now.Year))
        XrLabel35.Text = DateTime.Now.ToString("HH:mm")
    End Sub
End Class
