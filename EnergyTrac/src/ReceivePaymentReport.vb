''' <summary>
''' Builds a printed payment receipt entirely in its constructor. It fetches the receipt rows
''' through the table adapter and fills the labels from the first row. It also hides the comment
''' separator lines when a comment is blank, loads a saved signature image and attaches an
''' ImageOverlay subreport. The signer name is read from objConfiguration and then cleared, so it
''' appears on this one report only.
''' </summary>
Public Class ReceivePaymentReport
    Dim objImageOverlay As ImageOverlay
    Sub New(ByVal strTicketNo As String, ByVal strCoopName As String, ByVal strCoopAddr1 As String, ByVal strCoopAddr2 As String, ByVal dtBillingDate As Date, _
            ByVal strchrBillingTime As String, ByVal strDriver As String, ByVal strPayType As String, ByVal strCheckCardNo As String, _
            ByVal strCustomerID As String, ByVal strDriverID As String, ByVal strCommentType As String, ByVal strcustomerno As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.GETReceiptPrintDetailXRTableAdapter.GetData(strTicketNo, strCoopName, strCoopAddr1, strCoopAddr2, dtBillingDate, _
                                                       strchrBillingTime, strDriver, strPayType, strCheckCardNo, _
                                                       strCustomerID, strDriverID, strCommentType)
        XrLabel26.Text = strcustomerno
        XrLabel24.Text = objConfiguration.BillingDate
        Dim objET2000TSDataSetDaily As ET2000TSDataSetDaily.GETReceiptPrintDetailXRDataTable
        objET2000TSDataSetDaily = Me.GETReceiptPrintDetailXRTableAdapter.GetData(strTicketNo, strCoopName, strCoopAddr1, strCoopAddr2, dtBillingDate, _
                                                       strchrBillingTime, strDriver, strPayType, strCheckCardNo, _
                                                       strCustomerID, strDriverID, strCommentType)
        ' Rows(0) is read without a count check, so an empty result throws here.
        Me.XrLabel27.Text = objET2000TSDataSetDaily.Rows(0).Item("CoopName") & Space(100) & objET2000TSDataSetDaily.Rows(0).Item("CoopAddr1") & Space(100) & objET2000TSDataSetDaily.Rows(0).Item("CoopAddr2")

        ' If any row has a blank comment, both separator lines are hidden, and a later non-blank
        ' row does not show them again.
        For i As Integer = 0 To objET2000TSDataSetDaily.Count - 1
            If objET2000TSDataSetDaily.Rows(i).Item("TicketComment").ToString.Trim = "" Then
                XrLine4.Visible = False
                XrLine6.Visible = False
            End If
        Next
        ' The check or card number is the receipt's own, on every row; a receipt of one line has
        ' no third row to read it from.
        If Not IsDBNull(objET2000TSDataSetDaily.Rows(0).Item("CardType")) Then
            XrLabel8.Text = objET2000TSDataSetDaily.Rows(0).Item("CardType")
        End If

        ' Only the first row's comment is used. Each of its lines is appended to the label's
        ' existing text with 300 spaces after it, so "A", newline, "B" becomes "A", 300 spaces,
        ' "B", 300 spaces.
        Dim CommentLine() As String = Split(objET2000TSDataSetDaily.Rows(0).Item("TicketComment"), vbNewLine, -1, CompareMethod.Text)
        For j As Integer = 0 To UBound(CommentLine)
            XrLabel30.Text += CommentLine(j) & Space(300)
        Next
        ' A blank second address line is left out, giving Addr1, 50 spaces, CityStZip.
        If Not objET2000TSDataSetDaily.Rows(0).Item("CustomerAddr2") = "" Then
            XrLabel13.Text = objET2000TSDataSetDaily.Rows(0).Item("CustomerAddr1") & Space(50) & objET2000TSDataSetDaily.Rows(0).Item("CustomerAddr2") & Space(50) & objET2000TSDataSetDaily.Rows(0).Item("CustomerCityStZip")
        Else
            XrLabel13.Text = objET2000TSDataSetDaily.Rows(0).Item("CustomerAddr1") & Space(50) & objET2000TSDataSetDaily.Rows(0).Item("CustomerCityStZip")
        End If

        If System.IO.File.Exists(Application.StartupPath + "\Customersign.jpeg") Then
            ' New Bitmap copies the pixels, so the picture stays valid after the image and the
            ' read-only stream are disposed.
            Dim objFileStream As New System.IO.FileStream(Application.StartupPath + "\Customersign.jpeg", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Using img As Image = Image.FromStream(objFileStream)
                Me.XrPictureBox1.Image = New Bitmap(img)
            End Using
            objFileStream.Dispose()
        Else
            Me.XrPictureBox1.Image = Nothing
        End If

        objImageOverlay = New ImageOverlay
        XrSubreport2.ReportSource = objImageOverlay


        XrLabel16.Text = objConfiguration.Signername.Trim()
        ' Cleared after use so the next report starts without this signer.
        objConfiguration.Signername = ""
    End Sub

End Class
