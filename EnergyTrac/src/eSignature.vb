''' <summary>
''' The signature capture dialog. The caller sets Title (who signs) and reads
''' InkSecureSignature1.Value after it closes. Accept leaves the signature as the image
''' "&lt;signer&gt;sign.jpeg" in the program folder ("Completed By:" signs as "Completed"), where the
''' reports overlay it and the callers' ClearSign deletes it; Close leaves Value empty.
''' </summary>
Public Class eSignature

    Public Property Title() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal value As String)
            Me.Text = value
            lblTitle.Text = value
        End Set
    End Property

    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        InkSecureSignature1.SaveImage(Application.StartupPath & "\" & Replace(Title, " By:", "").Trim & "sign.jpeg")
        Me.Close()
    End Sub

    Private Sub btnClear_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClear.ItemClick
        InkSecureSignature1.Clear()
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        InkSecureSignature1.Clear()
        Me.Close()
    End Sub
End Class
