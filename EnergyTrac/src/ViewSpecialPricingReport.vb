' Builds a DevExpress report whose constructor fills the header labels with the configured driver,
' the current date and the time, then queries customer special pricing rows for the driver ID
' passed in.
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI


Public Class ViewSpecialPricingReport
    Sub New(ByVal strdriverid As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim strDate As String
        Dim strHour As String
        Dim strMinute As String

        ' Month and day are not padded, so month 3 and day 7 give 3/7 followed by the year.
        strDate = Trim(CStr(Now.Month)) & "/" & _
                  Trim(CStr(Now.Day)) & "/" & _
                  Trim(CStr(Now.Year))

        'Determine the time
        If Len(Trim(CStr(Now.Hour))) = 1 Then
            strHour = "0" & Trim(CStr(Now.Hour))
        Else
            strHour = Trim(CStr(Now.Hour))
        End If
        If Len(Trim(CStr(Now.Minute))) = 1 Then
            strMinute = "0" & Trim(CStr(Now.Minute))
        Else
            strMinute = Trim(CStr(Now.Minute))
        End If

        'Now dump the header information
        Me.XrLabel2.Text = "Driver: " & Trim(objConfiguration.DriverID) & Space(1) & _
          Trim(objConfiguration.DriverName)

        Me.XrLabel3.Text = "Date: " & Trim(strDate)
        ' With hour 9 and minute 5, the label reads Time: 09:05.
        Me.XrLabel4.Text = "Time: " & Trim(strHour) & ":" & Trim(strMinute)


        ' The query uses the constructor argument, while the header driver text comes from
        ' objConfiguration.
        GetCustomerSpecialPricingViewTableAdapter.GetData(strdriverid)
        Dim tblSpecialPricing As New ET2000TSDataSet3.GetCustomerSpecialPricingViewDataTable
        Dim dsPrintSpecialPricing As New DataSet
        tblSpecialPricing = GetCustomerSpecialPricingViewTableAdapter.GetData(strdriverid)


    End Sub

End Class
