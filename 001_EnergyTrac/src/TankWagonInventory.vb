''' <summary>
''' The tank wagon inventory view of Display Files. The view itself is not written yet: the screen
''' shows its title and Close.
''' </summary>
Public Class TankWagonInventory

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
