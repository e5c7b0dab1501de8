''' <summary>
''' The signature capture dialog. The caller sets Title (who signs) and reads
''' InkSecureSignature1.Value after it closes. The signature pad is not written yet: the dialog
''' shows its title and Close, and Value stays empty.
''' </summary>
Public Class eSignature

    ''' <summary>
    ''' What the signature pad captured; empty until something is signed.
    ''' </summary>
    Public Class SignaturePad
        Public Value As String = ""
    End Class

    Public InkSecureSignature1 As New SignaturePad

    Public Property Title() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal value As String)
            Me.Text = value
            lblTitle.Text = value
        End Set
    End Property

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
