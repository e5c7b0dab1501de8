' Appends startup timestamps to the shared configuration's timing log on load, exits when the
' trial flag is set, and maximizes the loading form unless it is one of several dialog-style
' forms.
Imports RenroRia
Imports Energy_Trac.Startup
Public Class _Base

    Private Sub _Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        objConfiguration.TestTiming = objConfiguration.TestTiming + "Startup: " + DateTime.Now.ToString

        objConfiguration.TestTiming = objConfiguration.TestTiming + vbNewLine + "Devexpress Loaded:" + DateTime.Now.ToString

        'If the trial period has expired, then exit
        If objConfiguration.TrialVersion Then
            Application.Exit()
        End If

        ' Forms are matched by their Name property, so a form with any other name, including a
        ' renamed dialog, opens maximized.
        If CType(sender, Form).Name <> "MessageBox" And CType(sender, Form).Name <> "SplashScreen" And CType(sender, Form).Name <> "About" And CType(sender, Form).Name <> "eSignature" And CType(sender, Form).Name <> "BackupDatabase" And CType(sender, Form).Name <> "EnterPassword" And CType(sender, Form).Name <> "Download" Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If

    End Sub
End Class
