''' <summary>
''' The data viewer of Display Files. The caller names what it shows in
''' objConfiguration.DataViewerSelectionName ("View Fuel Taxes", "View Terms Codes", ...), which
''' becomes the title. The lists themselves are not written yet: the screen shows its title and
''' Close.
''' </summary>
Public Class FuelTax

    Private Sub FuelTax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Trim(objConfiguration.DataViewerSelectionName) <> "" Then
            Me.Text = objConfiguration.DataViewerSelectionName
            lblTitle.Text = Me.Text
        End If
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
