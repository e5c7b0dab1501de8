''' <summary>
''' The customer information menu of Display Files. Its buttons are not written yet: the screen
''' shows its title and Close.
''' </summary>
Public Class MenuCustomerInfo

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
