''' <summary>
''' Loading the tank wagon from the bulk plant, opened from the menu's Load Truck button and the
''' load fuel menu. The load entry itself is not written yet: the screen shows its title and Close.
''' </summary>
Public Class TankwagonLoadViaBulkPlant

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
