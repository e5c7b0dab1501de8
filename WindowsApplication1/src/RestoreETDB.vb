' Restores a SQL Server database from a .bak file through SMO. On load, the form reads the
' installed instance names from the registry and builds a server connection from the matching one.
' It also picks a default backup path for the detected Windows version. Browse lets the user
' choose another file, and Restore uses that file in preference to the default. Load must run
' first, because srv, fileloc and the flags it sets are what the restore reads.
Imports Microsoft.Win32
Imports Microsoft.SqlServer.Management.Smo
Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Management.Common

Public Class RestoreETDB

#Region "Private Members"
    ''' <summary>
    ''' Created once in Load from conn, then passed to SqlRestore; it is Nothing if Load failed
    ''' before reaching that point.
    ''' </summary>
    Private srv As Server
    Private conn As ServerConnection

    Private strdbname As String = "ET2000TS"
    ''' <summary>
    ''' Holds the default path when Load finds it, and is overwritten with the browsed path at
    ''' restore time.
    ''' </summary>
    Private fileloc As String
    ''' <summary>
    ''' Becomes True only when the dialog returns OK, and that choice then outranks the default
    ''' file.
    ''' </summary>
    Private blnBrowsefile As Boolean = False
    ''' <summary>
    ''' True only when the default backup exists for the detected OS.
    ''' </summary>
    Private blnbackfile As Boolean
    Private blnwidow7 As Boolean
    Private blnwindowxp As Boolean

#End Region
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Get Database Instance Name
            Dim regKey As RegistryKey
            Dim instances As [String]()
            regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Microsoft SQL Server")
            instances = DirectCast(regKey.GetValue("InstalledInstances"), [String]())
            regKey.Close()

            ' Only the one expected instance name sets the label. If none matches, the label keeps
            ' its designer text, which is then used as the server instance.
            If instances.Length > 0 Then
                For Each element As [String] In instances
                    If element = "ENERGYTRAC" Then
                        LabelControl1.Text = System.Environment.MachineName & "\" & element
                    End If
                Next
            End If

            Dim strCon As String
            ' The label text doubles as the instance to connect to.
            strCon = LabelControl1.Text

            conn = New ServerConnection()
            conn.ServerInstance = strCon
            srv = New Server(conn)

            ' The "7" test runs first, so a name that also contains "XP" counts as Windows 7. On
            ' any other system, neither flag is set, blnbackfile stays False, and the user must
            ' browse.
            If My.Computer.Info.OSFullName.Contains("7") Then
                blnwidow7 = True
            Else
                If My.Computer.Info.OSFullName.Contains("XP") Then
                    blnwindowxp = True
                End If
            End If


            If blnwidow7 Then
                If (System.IO.File.Exists("C:\Program Files (x86)\braneTra\Energy Trac\Common\ET2000TS.bak") = False) Then
                    blnbackfile = False
                Else
                    fileloc = "C:\Program Files (x86)\braneTra\Energy Trac\Common\ET2000TS.bak"
                    blnbackfile = True
                End If
            ElseIf blnwindowxp Then

                If (System.IO.File.Exists("C:\Program Files\braneTra\Energy Trac\Common\ET2000TS.bak") = False) Then
                    blnbackfile = False
                Else
                    fileloc = "C:\Program Files\braneTra\Energy Trac\Common\ET2000TS.bak"
                    blnbackfile = True
                End If
            End If

        Catch x As Exception
            ' Any failure here, such as a missing registry key, only shows the exception text.
            MessageBox.Show(x.ToString)
        End Try
    End Sub


    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim BackupFile As New OpenFileDialog
        Try
            BackupFile.InitialDirectory = "c:\"
            BackupFile.Filter = "(*.bak)|*.bak" '// FIlter the files by extension 
            BackupFile.FilterIndex = 2
            BackupFile.RestoreDirectory = True
            ' Cancelling leaves the text box and blnBrowsefile as they were.
            If BackupFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtFileName.Text = BackupFile.FileName.ToString()
                blnBrowsefile = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            Try
                If MessageBox.Show("This will completely overwrite the existing database from the backup, do you want to continue?", "Restore ET-DB", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    Dim rs As Restore = New Restore()

                    Dim databaseName As String = strdbname

                    ' With no file at all, the user is prompted and the success message is
                    ' skipped. With both files available, the browsed one wins.
                    If blnbackfile = False And blnBrowsefile = False Then
                        MessageBox.Show("Database backup file not found in default location. Please Browse backup file", "RestoreET-DB", MessageBoxButtons.OK)
                        Exit Try
                    Else
                        If blnBrowsefile Then
                            Me.Cursor = Cursors.WaitCursor
                            ' The text box is re-read here, so any edit made after browsing is
                            ' what gets restored.
                            fileloc = txtFileName.Text
                            rs.Database = databaseName
                            rs.Action = RestoreActionType.Database
                            rs.Devices.AddDevice(fileloc, DeviceType.File)
                            rs.PercentCompleteNotification = 10
                            ' Lets the restore overwrite an existing database of the same name.
                            rs.ReplaceDatabase = True
                            rs.PercentCompleteNotification = 100
                            ' Blocks the UI thread until the server finishes, which is why the
                            ' wait cursor is set.
                            rs.SqlRestore(srv)
                        Else
                            If blnbackfile Then
                                Me.Cursor = Cursors.WaitCursor
                                rs.Database = databaseName
                                rs.Action = RestoreActionType.Database
                                rs.Devices.AddDevice(fileloc, DeviceType.File)
                                rs.PercentCompleteNotification = 10
                                rs.ReplaceDatabase = True
                                rs.PercentCompleteNotification = 100
                                rs.SqlRestore(srv)
                            End If
                        End If

                    End If

                    ' Reached only after a restore branch completes without an exception.
                    MessageBox.Show("Restore of " & databaseName + " Complete!", "RestoreET-DB", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                    MarqueeProgressBarControl1.Visible = False
                Else
                    ' Answering No changes nothing.
                    Exit Try
                End If
            Catch smoEx As SmoException
                MessageBox.Show(smoEx.ToString)
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        Finally
            ' Runs on every path, including exceptions, so the wait cursor never sticks.
            Me.Cursor = Cursors.Default
        End Try

    End Sub
End Class
