Imports DevExpress.XtraReports.UI
Imports RenroRia

''' <summary>
''' The meter stamp printed at the head of a delivery document ("DEL") or an invoice ("INV"):
''' the meter readings recorded for the ticket (meter 1 and meter 2 side by side), one detail
''' per reading; a ticket with no reading prints nothing.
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
        Dim objclsInvoice As New clsInvoice
        Dim dsMeterStamp As New DataSet
        Dim strErrmsg As String = ""
        Dim arrParams(1) As SqlClient.SqlParameter
        arrParams(0) = New SqlClient.SqlParameter("@chrTicketNo", SqlDbType.Char, 15)
        arrParams(0).Value = strTicketNo
        arrParams(1) = New SqlClient.SqlParameter("@chrType", SqlDbType.Char, 3)
        arrParams(1).Value = strType
        If objclsInvoice.GetDataSet("GetMeterStampPrint", CommandType.StoredProcedure, arrParams, dsMeterStamp, strErrmsg, "MeterStampPrint") Then
            Me.DataSource = dsMeterStamp
        End If
    End Sub
End Class
