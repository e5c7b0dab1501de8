' Builds a DevExpress report of month-end inter-company transfers. The constructor passes the
' cooperative header, billing, driver and balance figures to a table adapter query, then shows the
' billing date from the result in a label. InitializeComponent must run first so that the adapter
' and label exist before they are used.
Imports DevExpress.XtraReports.UI
Imports RenroRia

Public Class MonthEndInter_CompanyTransfersReport

    Public Sub New(ByVal strCoopName As String, ByVal strCoopAddr1 As String, ByVal strCoopAddr2 As String, _
                   ByVal dtBillingDate As Date, ByVal strBillingTime As String, ByVal strDriver As String, ByVal strDriverId As String, _
                   ByVal dblBalYesterday As Double, ByVal dblReturned As Double, ByVal dblTotalSales As Double, ByVal dblTotalTransfers As Double, _
                   ByVal dblTotalAccountFor As Double, ByVal dblAmountLoaded As Double, ByVal dblBalEndOfDay As Double, _
                   ByVal dblActualInventory As Double, ByVal dblOverShort As Double)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Each constructor argument is passed through unchanged as a query parameter, in the order
        ' the constructor declares them.
        Me.GetTransfersPrintDetailTableAdapter.GetData(strCoopName, strCoopAddr1, strCoopAddr2, dtBillingDate, strBillingTime, strDriver, strDriverId, _
                dblBalYesterday, dblReturned, dblTotalSales, dblTotalTransfers, dblTotalAccountFor, dblAmountLoaded, dblBalEndOfDay, _
                dblActualInventory, dblOverShort)

        ' Add any initialization after the InitializeComponent() call.
        Dim dt As New ET2000TSDataSet3.GetTransfersPrintDetailDataTable
        Dim ds As New DataSet
        ' The table returned by this call is the one the label reads below.
        dt = Me.GetTransfersPrintDetailTableAdapter.GetData(strCoopName, strCoopAddr1, strCoopAddr2, dtBillingDate, strBillingTime, strDriver, strDriverId, _
                dblBalYesterday, dblReturned, dblTotalSales, dblTotalTransfers, dblTotalAccountFor, dblAmountLoaded, dblBalEndOfDay, _
                dblActualInventory, dblOverShort)

        ' Only the first row is read, so the query must return at least one row or Rows(0) throws.
        ' The value is converted implicitly to the label's string text.
        Me.XrLabel9.Text = dt.Rows(0)("BillingDate")

    End Sub

End Class
