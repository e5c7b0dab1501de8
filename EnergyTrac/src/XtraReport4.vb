' Builds a printed invoice from one row of invoice detail data and the application-wide
' configuration in Startup.objConfiguration. The full constructor queries the table adapter, then
' fills the header, customer, tax, discount, terms and message labels. It hides sections whose
' text is empty, attaches the meter-stamp and image-overlay subreports, and loads a customer
' signature image from the application folder if one exists. It clears Signername and
' DisplayTermsMessage on the shared configuration after reading them, so callers must set them
' again before each report. At print time the same signature file decides whether the signature
' footer shows.
Imports System.Drawing.Printing
Imports System.IO
Public Class XtraReport4
    ''' <summary>
    ''' Two-digit hour and minute of construction time, built in the constructor and printed beside
    ''' the billing date.
    ''' </summary>
    Dim strhour As String
    Dim strMin As String
    ''' <summary>
    ''' Kept as the report sources of the two subreports.
    ''' </summary>
    Dim objmeterStamp As MeterStamp
    Dim objImageOverlay As ImageOverlay
    Public Sub New(ByVal strdriverid As String, ByVal strdrivername As String, ByVal strTicketNo As String, ByVal strCommenttype As _
                   String, ByVal strCoopName As String, ByVal strCoopAddr1 As String, ByVal strCoopAddr2 As String,
                     ByVal strBillingTime As String, ByVal strCustomerId As String, ByVal dblInvoiceSubTotal As Double, _
                   ByVal dblSalesTaxOn As Double, ByVal dblSalesTax As Double, ByVal dblInvoiceTotal As Double, ByVal blnShowTank As _
                   Boolean, ByVal strFirstInvoiceNumber As String, ByVal strCreditcard As String)
        MyBase.New()
        InitializeComponent()
        Me.GetInvoicePrintDetailXRTableAdapter.GetData(strdriverid, strdrivername, strTicketNo, strCoopName, strCoopAddr1, strCoopAddr2, strBillingTime, strCustomerId, dblInvoiceSubTotal, dblSalesTaxOn, dblSalesTax, dblInvoiceTotal, blnShowTank, strCommenttype, strFirstInvoiceNumber)
        Dim strTickets As New ET2000TSDataSetDaily.GetInvoicePrintDetailXRDataTable
        ' Only row 0 of the returned table is read from here on, so an empty result fails at the
        ' first strTickets(0) access.
        strTickets = Me.GetInvoicePrintDetailXRTableAdapter.GetData(strdriverid, strdrivername, strTicketNo, strCoopName, strCoopAddr1, strCoopAddr2, strBillingTime, strCustomerId, dblInvoiceSubTotal, dblSalesTaxOn, dblSalesTax, dblInvoiceTotal, blnShowTank, strCommenttype, strFirstInvoiceNumber)
        ' Runs of 100 spaces separate the cooperative name and address lines inside the one label.
        Me.XrLabel1.Text = strTickets(0)("CoopName") & Space(100) & strTickets(0)("CoopAddr1") & Space(100) & strTickets(0)("CoopAddr2")
        Me.XrLabel27.Text = "Sub Total :"
        Me.XrLabel17.Text = strTickets(0)("Invoicesubtotal")
        Me.XrLabel28.Text = "Invoice Total :"
        Me.XrLabel20.Text = strTickets(0)("Invoicetotal")

        ' When the configured driver differs from the requested one, the header names the
        ' configured driver and adds a note naming the row's driver.
        If Trim(Startup.objConfiguration.DriverID) <> Trim(strdriverid) Then
            Me.XrLabel4.Text = "Driver :   " & Trim(Startup.objConfiguration.DriverID) & Space(1) & Trim(Startup.objConfiguration.DriverName) & Space(100) & "*** Delivered For Driver: " & strTickets(0)("Driver") & " ***"
        Else
            Me.XrLabel4.Text = "Driver :   " & strTickets(0)("Driver")
        End If
        ' Picks one of four tax-line layouts. A zero amount prints as "0.00" and a nonzero one
        ' prints as its trimmed value. For example, SalesTaxOn 0 and SalesTax 1.25 give "... Sales
        ' Tax On: 0.00 ..... " and "1.25".
        If strTickets(0)("SalesTaxOn") = 0 And strTickets(0)("SalesTax") = 0 Then

            Me.XrLabel19.Text = Startup.objConfiguration.StateName & " Sales Tax On: " & Trim("0.00") & " ..... "
            Me.XrLabel18.Text = "0.00"
        ElseIf strTickets(0)("SalesTaxOn") = 0 And strTickets(0)("SalesTax") <> 0 Then

            Me.XrLabel19.Text = Startup.objConfiguration.StateName & " Sales Tax On: " & Trim("0.00") & " ..... "
            Me.XrLabel18.Text = Trim(strTickets(0)("SalesTax"))
        ElseIf strTickets(0)("SalesTaxOn") <> 0 And strTickets(0)("SalesTax") = 0 Then
            Me.XrLabel19.Text = Startup.objConfiguration.StateName & " Sales Tax On: " & Trim(strTickets(0)("SalesTaxOn")) & " ..... "
            Me.XrLabel18.Text = "0.00"
        Else
            Me.XrLabel19.Text = Startup.objConfiguration.StateName & " Sales Tax On: " & Trim(strTickets(0)("SalesTaxOn")) & " ..... "
            Me.XrLabel18.Text = Trim(strTickets(0)("SalesTax"))

        End If

        Me.XrLabel24.Text = "E=Metered, T=Taxable, *=Entered by Hand"
        Me.XrLabel23.Text = "Legend"
        Dim strCurBillingDate As String
        strCurBillingDate = Startup.objConfiguration.BillingDate

        Dim dtNow As Date = Date.Now
        ' Pads single-digit values with a leading zero, so 9:05 gives strhour "09" and strMin
        ' "05".
        If Len(Trim(dtNow.Hour())) = 1 Then
            strhour = "0" & Trim(dtNow.Hour())
        Else
            strhour = Trim(dtNow.Hour())
        End If
        If Len(Trim(dtNow.Minute())) = 1 Then
            strMin = "0" & Trim(dtNow.Minute())
        Else
            strMin = Trim(dtNow.Minute())
        End If
        Me.XrLabel26.Text = Startup.objConfiguration.SignatureType
        Me.XrLabel16.Text = Startup.objConfiguration.InvoiceName
        ' Discount labels show only for a "CASH INVOICE". For any other invoice name, both the
        ' values and their captions are hidden.
        If Startup.objConfiguration.InvoiceName = "CASH INVOICE" Then
            Me.XrLabel34.Text = Startup.objConfiguration.Discount
            Me.XrLabel35.Text = Startup.objConfiguration.DiscountDetails
        Else
            Me.XrLabel21.Visible = False
            Me.XrLabel22.Visible = False
            Me.XrLabel34.Visible = False
            Me.XrLabel35.Visible = False
        End If
        ' A caption is also hidden when its value came back empty.
        If XrLabel34.Text = "" Then
            Me.XrLabel21.Visible = False
        End If
        If XrLabel35.Text = "" Then
            Me.XrLabel22.Visible = False
        End If
        ' Both branches pad with 11 spaces (Len("Customer : ") is 11); the second address line is
        ' printed only when it is not empty.
        If strTickets(0)("Customeraddr2") = "" Then
            Me.XrLabel8.Text = strTickets(0)("CustomerID") & Space(100) & Space(Len("Customer : ")) & strTickets(0)("CustomerName") & Space(100) & Space(Len("Customer : ")) & strTickets(0)("Customeraddr1") & Space(100) & Space(Len("Customer : ")) & strTickets(0)("CustomerCityStZip")
        Else
            Me.XrLabel8.Text = strTickets(0)("CustomerID") & Space(100) & Space(Len("Customer : ")) & strTickets(0)("CustomerName") & Space(100) & Space(Len("Customer : ")) & strTickets(0)("Customeraddr1") & Space(100) & Space(Len("Customer : ")) & strTickets(0)("Customeraddr2") & Space(100) & "           " & strTickets(0)("CustomerCityStZip")
        End If
        Me.XrLabel2.Text = "Invoice #: " & strTickets(0)("TicketNo") & Space(100)
        ' The substring spans the whole billing date, so the date prints unchanged, followed by
        ' the time padded above.
        Me.XrLabel6.Text = "Date     : " & strCurBillingDate.Substring(0, strCurBillingDate.Length - 0) & Space(100) & "Time     : " & strhour & ":" & strMin
        Me.XrLabel29.Text = Startup.objConfiguration.CreditMessage
        ' Each CRLF-separated line of the discount message is appended to the label's existing
        ' text, followed by 90 spaces.
        If Startup.objConfiguration.DiscountMessage = "" Then
            Me.XrLabel30.Visible = False
        Else
            Dim strDiscountarray() As String
            strDiscountarray = Split(Startup.objConfiguration.DiscountMessage, vbCrLf, -1, CompareMethod.Text)
            Dim introw As Integer
            For introw = 0 To UBound(strDiscountarray)
                Me.XrLabel30.Text = Me.XrLabel30.Text & strDiscountarray(introw) & Space(90)
            Next
            Me.XrLabel30.Visible = True
        End If
        Me.XrLabel33.Text = Startup.objConfiguration.SplitcustomerName

        ' The divider lines around the comment are hidden when the comment is blank or only
        ' whitespace.
        If strTickets(0)("TicketComment").ToString.Trim() = "" Then
            Me.XrLine5.Visible = False
            Me.XrLine4.Visible = False
        End If

        ' Terms lines are joined the same way but with 105 spaces. The label stays visible when
        ' the message is non-empty.
        If Startup.objConfiguration.DisplayTermsMessage = "" Then
            Me.XrLabel31.Visible = False
        Else
            Dim strarray() As String
            strarray = Split(Startup.objConfiguration.DisplayTermsMessage, vbCrLf, -1, CompareMethod.Text)
            Dim introw As Integer
            For introw = 0 To UBound(strarray)
                Me.XrLabel31.Text = Me.XrLabel31.Text & strarray(introw) & Space(105)
            Next
        End If

        ' Only the value "Y" keeps the customer signature label and line visible; any other value
        ' hides both.
        If Startup.objConfiguration.TurnOffCustSignature = "Y" Then
        Else
            XrLabel37.Visible = False
            XrLine3.Visible = False
        End If
        Me.XrLabel38.Text = strCreditcard

        If System.IO.File.Exists(Application.StartupPath & "\" & "Customersign.jpeg") = True Then

        Else
        End If
        Me.XrLabel39.Text = Startup.objConfiguration.Signername
        Dim varray() As String
        Dim strMsgboxstring As String
        ' The row's message is split on CRLF and appended line by line with 105 spaces, like the
        ' terms text.
        strMsgboxstring = strTickets(0)("TicketMessage")
        varray = Split(strMsgboxstring, vbCrLf, -1, CompareMethod.Text)
        For introw As Integer = 0 To UBound(varray)
            Me.XrLabel25.Text = Me.XrLabel25.Text & varray(introw) & Space(105)
        Next
        ' Cleared right after being copied to XrLabel39, so the signer name does not carry over to
        ' the next report.
        Startup.objConfiguration.Signername = ""
        ''meterstamp
        objmeterStamp = New MeterStamp(strTicketNo, strdriverid, Startup.objConfiguration.BillingDate, "INV")
        ' The meter stamp is built from the requested invoice number, driver, billing date and the
        ' "INV" marker.
        XrSubreport1.ReportSource = objmeterStamp
        objImageOverlay = New ImageOverlay()
        XrSubreport2.ReportSource = objImageOverlay

        ' Cleared once the terms label has been filled, so later reports show no terms unless the
        ' message is set again.
        Startup.objConfiguration.DisplayTermsMessage = ""
        If System.IO.File.Exists(Application.StartupPath & "\" & "Customersign.jpeg") = True Then
            ' Copying into a new Bitmap lets the image and file stream be disposed at once. The
            ' picture box then does not depend on the open file, which GDI+ images loaded from a
            ' stream otherwise need.
            Dim fs As New FileStream(Application.StartupPath & "\" & "Customersign.jpeg", FileMode.Open, FileAccess.Read)
            Dim imgSign As System.Drawing.Image = System.Drawing.Image.FromStream(fs)
            Me.XrPictureBox1.Image = New System.Drawing.Bitmap(imgSign)
            imgSign.Dispose()
            fs.Dispose()
        Else
            Me.XrPictureBox1.Image = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Parameterless constructor that only runs designer initialization, so every label keeps its
    ''' designer text and no data is queried.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Checked again when the footer prints, so the file's presence at print time decides, not its
    ''' presence when the report was built.
    ''' </summary>
    Private Sub GroupFooter4_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter4.BeforePrint
        If System.IO.File.Exists(Application.StartupPath & "\" & "Customersign.jpeg") = True Then
            Me.GroupFooter4.Visible = True
        Else

            Me.GroupFooter4.Visible = False
        End If
    End Sub
End Class
