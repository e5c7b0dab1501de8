''' <summary>
''' Builds a route view report: the constructor passes the will-call value, the configured host type
''' and a route order to the table adapter, then fills the header labels with the driver, the
''' unpadded month/day/year date and a zero-padded time.
''' </summary>
Public Class routeviewReportDs
    Public Sub New(ByVal intwillcall As Integer, ByVal chrRouteOrder As String)
        InitializeComponent()
        GetRouteViewDSXrTableAdapter.GetData(intwillcall, Startup.objConfiguration.HostType, chrRouteOrder)
        XrLabel33.Text = Trim(Startup.objConfiguration.DriverID) & Space(1) & Trim(Startup.objConfiguration.DriverName)
        Dim dtNow As DateTime = DateTime.Now
        XrLabel34.Text = Trim(CStr(dtNow.Month)) & "/" & Trim(CStr(dtNow.Day)) & "/" & Trim(CStr(dtNow.Year))
        ' Pads a one-digit hour with a leading zero, so hour 9 and minute 5 display as 09:05.
        If Len(Trim(CStr(dtNow.Hour))) = 1 Then
            strhour = "0" & Trim(CStr(dtNow.Hour))
        Else
            strhour = Trim(CStr(dtNow.Hour))
        End If
        If Len(Trim(CStr(dtNow.Minute))) = 1 Then
            strMin = "0" & Trim(CStr(dtNow.Minute))
        Else
            strMin = Trim(CStr(dtNow.Minute))
        End If
        Me.XrLabel35.Text = strhour & ":" & strMin

    End Sub
    Dim strhour As String
    Dim strMin As String
End Class
