Imports DevExpress.XtraReports.UI

''' <summary>
''' The meter stamp printed at the head of a delivery document ("DEL") or an invoice ("INV"):
''' the meter readings of the ticket, for the driver on the billing date. Its bands are not laid
''' out yet: the subreport prints nothing.
''' </summary>
Public Class MeterStamp
    Private strTicketNo As String
    Private strDriverID As String
    Private strBillingDate As String
    Private strType As String

    Public Sub New(ByVal strTicketNo As String, ByVal strDriverID As String, ByVal strBillingDate As String, ByVal strType As String)
        MyBase.New()
        InitializeComponent()
        Me.strTicketNo = strTicketNo
        Me.strDriverID = strDriverID
        Me.strBillingDate = strBillingDate
        Me.strType = strType
    End Sub
End Class
