Imports RenroRia

''' <summary>
''' Asks for the setup password. OK hands the text typed to objConfiguration.EnteredPassword, which
''' the caller compares with the master and daily passwords; Cancel (or Esc) leaves it empty and
''' sets CanclePassword, so the caller closes without an "incorrect password" message.
''' </summary>
Public Class EnterPassword
    Private blnCanclePassword As Boolean = False

    Public ReadOnly Property CanclePassword() As Boolean
        Get
            Return blnCanclePassword
        End Get
    End Property

    Private Sub EnterPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        objConfiguration.EnteredPassword = ""
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        objConfiguration.EnteredPassword = txtPassword.Text
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        blnCanclePassword = True
        objConfiguration.EnteredPassword = ""
        Me.Close()
    End Sub
End Class
