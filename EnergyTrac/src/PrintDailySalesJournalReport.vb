''' <summary>
''' Builds a daily sales journal printout for one driver. The constructor passes the cooperative
''' header text, billing date and time, driver identity and the day's inventory and remittance
''' figures to GetSalesJournalRemittancePrintDetailTableAdapter.GetData. It then shows the billing
''' date from the first returned row in XrLabel7, after the designer setup has run.
''' </summary>
Public Class PrintDailySalesJournalReport
    ''' <summary>
    ''' The parameter order here differs from the order GetData expects: cooperative fields, billing
    ''' date, billing time, driver name, driver id, the nine amounts, system date, host type, then
    ''' the month-to-date flag. A new argument must be placed correctly in both GetData calls below.
    ''' </summary>
    Public Sub New(ByVal strDriverId As String, _
                      ByVal strDriver As String, _
                      ByVal strCoopName As String, _
                      ByVal strCoopAddr1 As String, _
                      ByVal strCoopAddr2 As String, _
                      ByVal strBillingtime As String, _
                      ByVal dtbillingdate As DateTime, _
                      ByVal dtSystemDate As DateTime, _
                      ByVal dblBalYesterday As Double, _
                      ByVal dblReturned As Double, _
                      ByVal dblTotalSales As Double, _
                      ByVal dblTotalTransfers As Double, _
                      ByVal dblTotalAccountfor As Double, _
                      ByVal dblAmountLoaded As Double, _
                      ByVal dblBalEndOfDay As Double, _
                      ByVal dblActualInventory As Double, _
                      ByVal dblOverShort As Double, _
                      ByVal blnMTDPrint As Boolean, _
                      ByVal strHostType As String)

        ' Base construction and InitializeComponent run first. The steps after them read
        ' Me.GetSalesJournalRemittancePrintDetailTableAdapter and Me.XrLabel7, which this
        ' constructor never assigns itself.
        MyBase.New()

        'This call is required by the Windows Form Designer.

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.GetSalesJournalRemittancePrintDetailTableAdapter.GetData(strCoopName, _
                                                                     strCoopAddr1, _
                                                                     strCoopAddr2, _
                                                                     dtbillingdate, _
                                                                     strBillingtime, _
                                                                     strDriver, _
                                                                     strDriverId, _
                                                                     dblBalYesterday, _
                                                                     dblReturned, _
                                                                     dblTotalSales, _
                                                                     dblTotalTransfers, _
                                                                     dblTotalAccountfor, _
                                                                     dblAmountLoaded, _
                                                                     dblBalEndOfDay, _
                                                                     dblActualInventory, _
                                                                     dblOverShort, _
                                                                     dtSystemDate, _
                                                                     strHostType, _
                                                                     blnMTDPrint)


        ' The typed table from ET2000TSDataSetDaily lets the label below read the BillingDate
        ' column by name from the returned row.
        Dim dataTableSalesJournal As ET2000TSDataSetDaily.GetSalesJournalRemittancePrintDetailDataTable
        ' The same nineteen arguments go to GetData in the same order as the call above, and this
        ' time the resulting table is kept for reading.
        dataTableSalesJournal = Me.GetSalesJournalRemittancePrintDetailTableAdapter.GetData(strCoopName, _
                                                                     strCoopAddr1, _
                                                                     strCoopAddr2, _
                                                                     dtbillingdate, _
                                                                     strBillingtime, _
                                                                     strDriver, _
                                                                     strDriverId, _
                                                                     dblBalYesterday, _
                                                                     dblReturned, _
                                                                     dblTotalSales, _
                                                                     dblTotalTransfers, _
                                                                     dblTotalAccountfor, _
                                                                     dblAmountLoaded, _
                                                                     dblBalEndOfDay, _
                                                                     dblActualInventory, _
                                                                     dblOverShort, _
                                                                     dtSystemDate, _
                                                                     strHostType, _
                                                                     blnMTDPrint)

        ' Rows.Item(0) needs at least one row, so an empty result throws here and the constructor
        ' fails. The & operator turns the BillingDate value into text after the "Date: " prefix;
        ' for example, a stored billing date yields "Date: " followed by that value's default
        ' string form.
        Me.XrLabel7.Text = "Date: " & dataTableSalesJournal.Rows.Item(0).Item("BillingDate")

    End Sub

End Class
