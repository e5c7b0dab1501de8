''' <summary>
''' Fills a customer summary report for one customer id. It loads that customer's data through the
''' table adapter and copies the first row's name, city/state/zip, cash and tax flags, balances,
''' aging amounts, terms and last payment into the report's labels and checkboxes. It then adds the
''' configured driver and the current date and time.
''' </summary>
Public Class CustomerReport
    ''' <summary>
    ''' Zero-padded two-digit hour and minute, set near the end of the constructor.
    ''' </summary>
    Dim strhour, strMin As String
    Sub New(ByVal strCustomerId As String)
        InitializeComponent()
        CustomerReportXrTableAdapter.GetData(strCustomerId)
        Dim newtable As New ET2000TSDataSetDaily.CustomerReportXrDataTable
        newtable = CustomerReportXrTableAdapter.GetData(strCustomerId)
        XrLabel13.Text = Trim(newtable.Rows(0).Item("fname")) & " " & Trim(newtable.Rows(0).Item("lname"))
        XrLabel14.Text = newtable.Rows(0).Item("city").ToString.Trim & ", " & newtable.Rows(0).Item("state").ToString() & " " & newtable.Rows(0).Item("zip").ToString()
        ' A box is checked only when the trimmed value is exactly "Y". Any other value, including
        ' empty, unchecks it.
        If newtable.Rows(0).Item("cshonl").ToString.Trim = "Y" Then
            XrCheckBox2.Checked = True
        Else
            XrCheckBox2.Checked = False
        End If
        If newtable.Rows(0).Item("tax").ToString.Trim = "Y" Then
            XrCheckBox1.Checked = True
        Else
            XrCheckBox1.Checked = False
        End If
        XrLabel32.Text = newtable.Rows(0).Item("cr").ToString.Trim
        XrLabel33.Text = newtable.Rows(0).Item("currentbal").ToString.Trim
        XrLabel34.Text = newtable.Rows(0).Item("cpay").ToString.Trim
        XrLabel27.Text = newtable.Rows(0).Item("d31").ToString.Trim
        XrLabel26.Text = newtable.Rows(0).Item("d61").ToString.Trim
        XrLabel29.Text = newtable.Rows(0).Item("d91").ToString.Trim
        XrLabel25.Text = newtable.Rows(0).Item("member").ToString.Trim
        XrLabel28.Text = newtable.Rows(0).Item("terms").ToString.Trim
        XrLabel31.Text = newtable.Rows(0).Item("lien")
        XrLabel30.Text = newtable.Rows(0).Item("chrLastPaymentDate")
        XrLabel38.Text = newtable.Rows(0).Item("chrLastPaymentAmt").ToString.Trim

        XrLabel53.Text = Trim(objConfiguration.DriverID) & Space(1) & Trim(objConfiguration.DriverName)
        Dim dtNow As Date = Date.Now
        ' Month and day are not padded, so March 7 prints as 3/7/ followed by the year.
        XrLabel54.Text = Trim(dtNow.Month) & "/" & Trim(dtNow.Day) & "/" & Trim(dtNow.Year)
        ' The hour is 0–23. A one-digit hour such as 9 gets a leading zero, so 9:05 shows as
        ' 09:05.
        If Len(Trim(dtNow.Hour)) = 1 Then
            strhour = "0" & Trim(dtNow.Hour)
        Else
            strhour = Trim(dtNow.Hour)
        End If
        If Len(Trim(dtNow.Minute)) = 1 Then
            strMin = "0" & Trim(dtNow.Minute)
        Else
            strMin = Trim(dtNow.Minute)
        End If
        XrLabel55.Text = strhour & ":" & strMin
    End Sub
End Class
