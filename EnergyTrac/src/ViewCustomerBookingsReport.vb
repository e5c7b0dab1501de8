''' <summary>
''' Fills the report header labels with the configured driver ID and name, the current date and the
''' current time, then fetches rows from the tblViewTempTs1 table adapter.
''' </summary>
Public Class ViewCustomerBookingsReport

#Region "CONSTRUCTOR"
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Dim strSysDate As String, strHour As String, strMinute As String
        Dim dtNow As Date = Date.Now


        ' Month and day are not zero-padded here, unlike the hour and minute below.
        strSysDate = Trim(dtNow.Month) & "/" & Trim(dtNow.Day) & "/" & Trim(dtNow.Year)

        ' Trim turns the number into text, so a length of 1 means 0 to 9; hour 7 becomes "07",
        ' while 14 stays "14".
        If Len(Trim(dtNow.Hour)) = 1 Then
            strHour = "0" & Trim(dtNow.Hour)
        Else
            strHour = Trim(dtNow.Hour)
        End If

        If Len(Trim(dtNow.Minute)) = 1 Then
            strMinute = "0" & Trim(dtNow.Minute)
        Else
            strMinute = Trim(dtNow.Minute)
        End If

        Me.XrLabel3.Text = "Driver: " & Trim(objConfiguration.DriverID) & Space(1) & Trim(objConfiguration.DriverName)

        Me.XrLabel4.Text = "Date: " & Trim(strSysDate)
        Me.XrLabel5.Text = "Time: " & Trim(strHour) & ":" & Trim(strMinute)


        Me.TblViewTempTs1TableAdapter.GetData()
        Dim ds1 As New ET2000TSDataSet3.tblViewTempTs1DataTable
        Dim ds As New DataSet
        ds1 = Me.TblViewTempTs1TableAdapter.GetData

    End Sub
#End Region


End Class
