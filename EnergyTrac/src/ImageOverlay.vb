' Loads a company name and address image from the Image folder under the application's startup
' path into the report's picture box when the report is built. At print time it hides that picture
' box unless the configuration's PrintCoopName value is "I".
Imports Microsoft.VisualBasic
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO

Public Class ImageOverlay

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        If System.IO.File.Exists(Application.StartupPath & "\Image\CompanyNameAddress.jpg") Then
            ' The JPEG is copied to a new bitmap and re-encoded into a memory stream, so the
            ' picture box image is not tied to the file once the Using block ends.
            Using src As Image = Image.FromFile(Application.StartupPath & "\Image\CompanyNameAddress.jpg"), b As Bitmap = New Bitmap(src)
                Dim ms As New MemoryStream
                b.Save(ms, Imaging.ImageFormat.Jpeg)
                XrPictureBox1.Image = Image.FromStream(ms)
            End Using
        ElseIf System.IO.File.Exists(Application.StartupPath & "\Image\CompanyNameAddress.png") Then
            Dim stream As FileStream = New FileStream(Application.StartupPath & "\Image\CompanyNameAddress.png", FileMode.Open, FileAccess.Read)
            Using src As Image = System.Drawing.Image.FromStream(stream)
                ' Copying into a new Bitmap keeps the image usable after both the source image and
                ' the file stream are disposed.
                XrPictureBox1.Image = New Bitmap(src)
            End Using
            stream.Dispose()
        ElseIf System.IO.File.Exists(Application.StartupPath & "\Image\CompanyNameAddress.jpeg") Then
            Using src As Image = Image.FromFile(Application.StartupPath & "\Image\CompanyNameAddress.jpeg"), b As Bitmap = New Bitmap(src)
                Dim ms As New MemoryStream
                b.Save(ms, Imaging.ImageFormat.Jpeg)
                XrPictureBox1.Image = Image.FromStream(ms)
            End Using

        End If

    End Sub

    Private Sub XrPictureBox1_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrPictureBox1.BeforePrint
        ' Cancelling BeforePrint suppresses only this picture box, and any PrintCoopName value
        ' other than "I" hides it.
        If objConfiguration.PrintCoopName <> "I" Then
            e.Cancel = True
        End If
    End Sub
End Class
