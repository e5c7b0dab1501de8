Public Class routeviewReportDs
    ''' <summary>
    ''' Header driver, date and time are set once here, so a later reprint still shows the build
    ''' time.
    ''' </summary>
    Public Sub New(ByVal intwillcall As Integer, ByVal chrRouteOrder As String)
        InitializeComponent()
        GetRouteViewDSXrTableAdapter.GetData(intwillcall, Startup.objConfiguration.HostType, chrRouteOrder)
        XrLabel33.Text = Trim(Startup.objConfiguration.DriverID) & Space(1) & Trim(Startup.objConfiguration.DriverName)
        XrLabel34.Text = Trim(CStr(DateTime.Now.Month)) & "/" & Trim(CStr(DateTime.Now.Day)) & "/" & Trim(CStr(DateTime.Now.Year))
        ' Hour runs 0 to 23; a single digit gets a leading zero, so 9:05 prints as 09:05.
        If Len(Trim(CStr(DateTime.Now.Hour))) = 1 Then
            strhour = "0" & Trim(CStr(DateTime.Now.Hour))
        Else
            strhour = Trim(CStr(DateTime.Now.Hour))
        End If
        If Len(Trim(CStr(DateTime.Now.Minute))) = 1 Then
            strMin = "0" & Trim(CStr(DateTime.Now.Minute))
        Else
            strMin = Trim(CStr(DateTime.Now.Minute))
        End If
        Me.XrLabel35.Text = strhour & ":" & strMin

    End Sub
    Dim strhour As String
    Dim strMin As String
End Class
