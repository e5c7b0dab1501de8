''' <summary>
''' Editing of the substitute products, opened from the setup menus. The editing itself is not
''' written yet: the screen shows its title and Close.
''' </summary>
Public Class EditSubstituteProduct

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
