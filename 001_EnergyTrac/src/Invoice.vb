''' <summary>
''' Invoicing of a customer, opened from the menu's Tickets button, the customer invoicing menu,
''' the customer search and the customer route. The invoice entry itself is not written yet: the
''' screen shows its title and Close.
''' </summary>
Public Class Invoice

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
