Imports System.IO

''' <summary>
''' The certificates, forms and MSDS sheets the office sends with the program update, each kind in
''' the folder its setting names (prgupdat_certificates, prgupdat_fixedcertificates,
''' prgupdat_msds). A button lists its folder's documents; the one picked opens in the PDF viewer
''' (AcroRd32.exe).
''' </summary>
Public Class MenuCertificates

    Private Sub MenuCertificates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If objConfiguration.ShowShortCutKey Then
            btnCertificates.Text = " 1 - " & btnCertificates.Text
            btnForms.Text = " 2 - " & btnForms.Text
            btnMSDS.Text = " 3 - " & btnMSDS.Text
            btnClose.Caption = "Esc - " & btnClose.Caption
        End If
    End Sub

    Private Sub MenuCertificates_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If objConfiguration.ShowShortCutKey Then
            If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then btnCertificates.PerformClick()
            If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then btnForms.PerformClick()
            If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then btnMSDS.PerformClick()
            If e.KeyCode = Keys.Escape Then btnClose.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Lists the documents of the folder and opens the one picked.
    ''' </summary>
    Private Sub OpenDocument(ByVal strFolder As String, ByVal strTitle As String)
        Try
            Dim tblDocuments As New DataTable
            tblDocuments.Columns.Add("Document")
            tblDocuments.Columns.Add("Path")
            ' The list shows its "Display-" columns.
            tblDocuments.Columns.Add("Display-Document", GetType(String), "Document")
            tblDocuments.Columns.Add("Display-File", GetType(String), "Path")
            If Trim(strFolder) <> "" AndAlso Directory.Exists(strFolder) Then
                For Each strFile As String In Directory.GetFiles(strFolder)
                    tblDocuments.Rows.Add(Path.GetFileNameWithoutExtension(strFile), strFile)
                Next
            End If
            If tblDocuments.Rows.Count = 0 Then
                Energy_Trac.MessageBox.Show("There are no " & strTitle & " on this computer.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            tblDocuments.DefaultView.Sort = "Document ASC"
            Using frmLookup As New Lookup
                frmLookup.LookupDataTable = tblDocuments.DefaultView.ToTable()
                frmLookup.DisplayMember = "Document"
                frmLookup.ValueMember = "Path"
                frmLookup.MultiSelectionMode = False
                frmLookup.FormText = strTitle
                frmLookup.ShowDialog()
            End Using
            If objConfiguration.ListItemSelected Then Process.Start("AcroRd32.exe", """" & objConfiguration.ListReturnValue & """")
        Catch ex As Exception
            Energy_Trac.MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCertificates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCertificates.Click
        OpenDocument(objConfiguration.prgupdat_certificates, "Certificates")
    End Sub

    Private Sub btnForms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForms.Click
        OpenDocument(objConfiguration.prgupdat_fixedcertificates, "Forms")
    End Sub

    Private Sub btnMSDS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMSDS.Click
        OpenDocument(objConfiguration.prgupdat_msds, "MSDS Sheets")
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
