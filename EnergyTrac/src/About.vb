''' <summary>
''' About dialog that shows the configured version number when loaded and closes when OK is clicked.
''' </summary>
Public Class About

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub About_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Startup.objConfiguration must already be assigned before this form loads.
        Me.lblversion.Text = "Version: " & Startup.objConfiguration.VersionNumber
    End Sub
End Class
