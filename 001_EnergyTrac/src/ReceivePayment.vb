''' <summary>
''' Receipt of a customer's payment, opened from the menu's Payment button and the customer
''' invoicing menu. The payment entry itself is not written yet: the screen shows its title and
''' Close.
''' </summary>
Public Class ReceivePayment

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
