' Migrates data into a SQL Server database from a database picked on the form, then copies
' document folders into the install directory. On load, the registry's list of installed SQL
' Server instances fills a server picker. Picking a server lists its databases. The migrate click
' first reads the user table list through the destination connection, splits an embedded script
' into batches and runs each in order. Once the batch that creates MigrateData has run, that
' procedure runs once per table. Server info messages and copy steps are appended to a log file,
' and a flag shared with the log writer decides which info messages are written.
Imports System.IO
Imports System
Imports System.Data
Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Text.RegularExpressions

Public Class DBMigration
    ''' <summary>
    ''' Destination connection shared by every migration step; WithEvents lets cn_InfoMessage attach
    ''' through its Handles clause. CopyDataToDestination closes it when it finishes, and
    ''' GetDataFromSource reopens it whenever it is Closed.
    ''' </summary>
    Public WithEvents cn As New SqlConnection("Data Source=(local)\EnergyTrac;Database=ET2000TS;Integrated Security=SSPI;")
    ''' <summary>
    ''' WriteLogToFile sets this to True, and it is reset to False after each command completes.
    ''' While it is True, cn_InfoMessage writes nothing, so only the first info message after each
    ''' reset reaches the log.
    ''' </summary>
    Dim blnInfoMsgEventFired As Boolean = False


    ''' <summary>
    ''' The default instance MSSQLSERVER is reached by the machine name alone, and a named instance
    ''' as MACHINE\NAME. For example, instances {MSSQLSERVER, SQLEXPRESS} on PC1 give the rows "PC1"
    ''' and "PC1\SQLEXPRESS".
    ''' </summary>
    Private Sub DBMigration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim strSvrName As String
        Dim strs As String()
        Dim dt As New DataTable
        Dim dc As New DataColumn
        dc.ColumnName = "ServerName"
        dt.Columns.Add(dc)
        Dim rkServer As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Microsoft SQL Server")
        If rkServer IsNot Nothing Then
            ' TryCast yields Nothing when the value is absent or not a string array, so the loop
            ' below is skipped and the picker stays empty.
            strs = TryCast(rkServer.GetValue("InstalledInstances"), String())
            rkServer.Close()
        End If
        If strs IsNot Nothing AndAlso strs.Length > 0 Then
            For Each strSvrName In strs
                If strSvrName = "MSSQLSERVER" Then
                    dt.Rows.Add(System.Environment.MachineName)
                Else
                    dt.Rows.Add(System.Environment.MachineName & "\" & strSvrName)
                End If

            Next
        End If
        lkpDataSource.Properties.DataSource = dt
        lkpDataSource.Properties.DisplayMember = "ServerName"
        lkpDataSource.Properties.ValueMember = "ServerName"
        ' Preselects the default instance only when it is installed; setting EditValue raises
        ' EditValueChanged, which loads that server's database list.
        If strs IsNot Nothing AndAlso Array.IndexOf(strs, "MSSQLSERVER") >= 0 Then lkpDataSource.EditValue = Environment.MachineName
        lblToData.Text = "Data Source = (local)\EnergyTrac" & vbCrLf & _
                        "Database = ET2000TS"
        lblFromData.Text = "Data Source = (local)" & vbCrLf & _
                        "Database = ET2000"
        ' Stays disabled until a migration attempt ends; the Finally block in btnMigrate_Click
        ' enables it whether the attempt succeeded or failed.
        btnLog.Enabled = False
    End Sub

    'Main Migration procedure call
    Private Sub btnMigrate_Click(sender As Object, e As EventArgs) Handles btnMigrate.Click
        Dim i As Integer = 0
        Try
            MarqueeProgressBarControl1.Visible = True
            MarqueeProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
            MarqueeProgressBarControl1.Properties.ShowTitle = True
            MarqueeProgressBarControl1.Properties.MarqueeAnimationSpeed = 50
            MarqueeProgressBarControl1.Text = "Executing Script..."
            MarqueeProgressBarControl1.Properties.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.PingPong
            ' Lets the progress bar repaint before the long synchronous work that follows on the
            ' UI thread.
            Application.DoEvents()

            Dim dsTableList As New DataSet()
            ' Reads the destination's user tables (type 'u', excluding category 2) ordered by name
            ' into Tables(0) with a "name" column; GetDataFromSource later walks these rows to
            ' call MigrateData per table.
            CopyDataToDestination("select [name] from sysobjects where type = 'u' and category <> 2 order by name", dsTableList)

            ' The script is an embedded resource; GetSql builds its full resource name.
            Dim strScript As String = GetSql("MigrationScript.txt")
            ' The separator is a line holding only "GO", "go" or "Go". Consecutive separators
            ' leave empty chunks.
            Dim strArrayQuery() As String = Regex.Split(strScript, "^[ \t]*GO[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)

            ' Batches run in script order on the shared connection. An exception rethrown by
            ' GetDataFromSource skips the remaining batches and all folder copies.
            For Each strQuery As String In strArrayQuery
                If strQuery = String.Empty Or strQuery = " " Then Continue For
                GetDataFromSource(strQuery, dsTableList)
            Next

            ' The system drive (C: on Windows; none under Mono, where the folders hang from the root).
            CopyDirectory(Environ("SystemDrive") & "\ETXXI\BOL", Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\BOL")
            ' Each copy is skipped when its source folder does not exist; because CopyDirectory
            ' rethrows, one failed copy stops the copies after it.
            CopyDirectory(Environ("SystemDrive") & "\ETXXI\DelDoc", Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\DelDoc")
            CopyDirectory(Environ("SystemDrive") & "\ETXXI\HosePipeCheck", Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\HosePipeCheck")
            CopyDirectory(Environ("SystemDrive") & "\ETXXI\Invoice", Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\Invoice")
            CopyDirectory(Environ("SystemDrive") & "\ETXXI\Payment", Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\Payment")
            CopyDirectory(Environ("SystemDrive") & "\ETXXI\SalesJournal", Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\SalesJournal")
            CopyDirectory(Environ("SystemDrive") & "\ETXXI\Transfers", Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\Transfers")
            CopyDirectory(Environ("SystemDrive") & "\ETXXI\VehInspection", Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\VehInspection")
            CopyDirectory(Environ("SystemDrive") & "\ETXXI\LPCheck", Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\LPCheck")

            MarqueeProgressBarControl1.Text = "Files transfer completed..."

            MarqueeProgressBarControl1.Text = "Migration completed successfully."
            MessageBox.Show("Migration completed successfully.", "Migration Tool", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Exceptions rethrown from a step arrive here after that step has already shown its
            ' own message box.
            MessageBox.Show("Failed in migrating the data." & ex.Message.ToString, "Migration Tool")
        Finally
            ' Closes the connection left open by the script batches, so a later click starts from
            ' a closed connection.
            If cn.State <> ConnectionState.Closed Then cn.Close()
            Cursor = Cursors.Default
            MarqueeProgressBarControl1.Hide()
            btnLog.Enabled = True
        End Try

    End Sub

    'Execute the migration script 
    Private Sub GetDataFromSource(ByVal strQuery As String, dsTableList As DataSet)
        ' Runs one batch with no time limit. After the MigrateData creation batch, it executes the
        ' procedure for every table in dsTableList, passing the table name and the source
        ' database. Errors for a single table are discarded, so the loop goes on; errors from the
        ' batch itself are shown and rethrown.
        If strQuery = " " Then Exit Sub
        Dim strConnection As String = String.Empty
        AddHandler cn.InfoMessage, AddressOf cn_InfoMessage
        Try
            If cn.State = ConnectionState.Closed Then cn.Open()
            Dim cmd As New SqlCommand
            cmd.Connection = cn
            ' Zero removes the time limit, so long data copies are not cut off at the default 30
            ' seconds.
            cmd.CommandTimeout = 0
            cmd.CommandText = strQuery
            cmd.ExecuteNonQuery()
            ' Resets the flag so the next command's first info message is logged.
            blnInfoMsgEventFired = False
            ' A case-sensitive substring test on the batch text; a batch spelling the procedure
            ' differently will not trigger the per-table runs.
            If strQuery.Contains("CREATE PROCEDURE MigrateData") Then
                If dsTableList.Tables(0).Rows.Count > 0 Then
                    For i As Integer = 0 To dsTableList.Tables(0).Rows.Count - 1
                        Application.DoEvents()
                        MarqueeProgressBarControl1.Text = "Updating records in " & dsTableList.Tables(0).Rows(i)("name") & "..."
                        Try
                            cmd.CommandText = "EXEC MigrateData @TableName, @SourceDatabase"
                            ' The same command object is reused on every pass, so the previous
                            ' table's parameters must be removed before new ones are added.
                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("@TableName", dsTableList.Tables(0).Rows(i)("name"))
                            ' The database picked to migrate from; ET2000 when none is picked.
                            cmd.Parameters.AddWithValue("@SourceDatabase", If(lkpDatabase.EditValue, "ET2000"))
                            ' A failure here only ends this table's pass; the empty Catch moves on
                            ' to the next row.
                            cmd.ExecuteNonQuery()
                            blnInfoMsgEventFired = False
                        Catch ex As Exception
                        End Try
                        Application.DoEvents()
                    Next
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Migration Tool")
            Throw
        End Try
    End Sub

    'Retrieve data from source to support updation into destination table
    Private Sub CopyDataToDestination(strQuery As String, ByRef dsTableList As DataSet)
        ' Runs one statement on the shared connection. Text containing the sysobjects table-list
        ' query is filled into dsTableList; anything else is executed without reading results. The
        ' connection is closed in Finally either way.
        AddHandler cn.InfoMessage, AddressOf cn_InfoMessage
        Try
            If cn.State = ConnectionState.Closed Then cn.Open()
            Dim cmd As New SqlCommand
            cmd.Connection = cn
            cmd.CommandText = strQuery
            If strQuery.Contains("select [name] from sysobjects") Then
                Dim dr As New SqlDataAdapter()
                dr.SelectCommand = cmd
                ' Fill adds a new table to the DataSet; since the caller passes a fresh DataSet,
                ' it becomes Tables(0), which GetDataFromSource reads.
                dr.Fill(dsTableList)
            Else
                cmd.ExecuteNonQuery()
                blnInfoMsgEventFired = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Migration Tool")
            Throw
        Finally
            cn.Close()
        End Try
    End Sub

    'Method to copy out the files from one location and paste in the Energy TracXXi installation directory
    Public Sub CopyDirectory(ByVal strSrc As String, ByVal strDest As String)
        ' Copies a folder tree recursively, overwriting existing files; a missing source is
        ' silently ignored. Each level logs after its contents, so for A containing B, the line
        ' for B is written before the line for A.
        Try
            Dim diSource As New DirectoryInfo(strSrc)
            If Not Directory.Exists(strSrc) Then Exit Sub

            Application.DoEvents()
            MarqueeProgressBarControl1.Text = "Copying files from " & strSrc & " to " & strDest
            If Not Directory.Exists(strDest) Then
                Directory.CreateDirectory(strDest)
            End If
            Dim fsiFileSystemInfo As FileSystemInfo
            For Each fsiFileSystemInfo In diSource.GetFileSystemInfos
                Dim strDestFileName As String = System.IO.Path.Combine(strDest, fsiFileSystemInfo.Name)

                If TypeOf fsiFileSystemInfo Is FileInfo Then
                    ' True overwrites a destination file with the same name.
                    File.Copy(fsiFileSystemInfo.FullName, strDestFileName, True)
                Else
                    Call CopyDirectory(fsiFileSystemInfo.FullName, strDestFileName)
                End If

            Next
            ' This write also sets the info-message flag to True.
            WriteLogToFile("Copied files from " & strSrc & " to " & strDest)
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Migration Tool")
            Throw
        End Try
    End Sub

    'Retrieve the SQL Script that is stored as a text file in this project
    Private Function GetSql(ByVal Name As String) As String
        ' The resource name is the assembly name, a dot, then the file name, so an assembly named
        ' App gives "App.MigrationScript.txt". A missing resource yields a Nothing stream, which
        ' makes StreamReader throw; that exception is shown and rethrown.
        Try
            Dim _assembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly
            Using stream As System.IO.Stream = _assembly.GetManifestResourceStream(_assembly.GetName().Name + "." + Name)
                Using reader As New System.IO.StreamReader(stream)
                    Return reader.ReadToEnd
                End Using
            End Using
        Catch ex As Exception
            MsgBox("In GetSQL: " & ex.Message)
            Throw ex
        End Try
    End Function

    'Trap the Infomessage event so that output messages are added in log file
    Private Sub cn_InfoMessage(ByVal sender As Object, ByVal e As SqlInfoMessageEventArgs) Handles cn.InfoMessage
        ' SQL Server raises info messages for PRINT output and low-severity errors during a
        ' command.
        If blnInfoMsgEventFired = False Then
            WriteLogToFile(e.Message)
        End If
    End Sub

    'Helper method to create and write log in the file
    Private Sub WriteLogToFile(ByVal strMessage As String)
        ' True opens the log in append mode, so entries accumulate across runs; the folder must
        ' already exist or the constructor throws.
        Dim MyFile As New System.IO.StreamWriter(Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\MigrationLog.txt", True)
        MyFile.WriteLine(strMessage)
        MyFile.Close()
        blnInfoMsgEventFired = True
    End Sub

    'Open and display file created by the migration tool
    Private Sub btnLog_Click(sender As Object, e As EventArgs) Handles btnLog.Click
        ' Quoted so the path stays one argument where the command line is split on spaces.
        Process.Start("notepad.exe", """" & Environ("SystemDrive") & "\Program Files\braneTra\Energy Trac\MigrationLog.txt""")
    End Sub

    'retrieve list of databases
    Private Sub lkpDataSource_EditValueChanged(sender As Object, e As EventArgs) Handles lkpDataSource.EditValueChanged
        ' Ignores changes made before the server list is bound or when the selection is cleared.
        If lkpDataSource.Properties.DataSource Is Nothing Then Exit Sub
        If lkpDataSource.EditValue Is Nothing Then Exit Sub
        GetDatabaseList(CStr(lkpDataSource.EditValue))
    End Sub

    'Helper method to retrieve list of databases available in the server
    Private Sub GetDatabaseList(ByVal strServerName As String)
        Try
            ' A local connection to master on the chosen server, separate from the shared field;
            ' Using disposes it.
            Using cn As New SqlClient.SqlConnection("Data Source=" + strServerName + ";Database=master;Integrated Security=SSPI;")
            Dim ds As New DataSet
            If cn.State = ConnectionState.Closed Then cn.Open()
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = cn
            cmd.CommandText = "select Name from master..sysdatabases"
            Dim dr As New SqlClient.SqlDataAdapter
            dr.SelectCommand = cmd
            dr.Fill(ds)
            If ds.Tables.Count > 0 Then
                If ds.Tables(0).Rows.Count > 0 Then
                    ' When the server returns no databases, the previous list stays bound.
                    lkpDatabase.Properties.DataSource = ds.Tables(0)
                    lkpDatabase.Properties.DisplayMember = "Name"
                    lkpDatabase.Properties.ValueMember = "Name"
                End If
            End If
            ' Selects ET2000 when it exists; otherwise the index is -1 and nothing is selected, so
            ' GetDataFromSource falls back to ET2000 by name.
            lkpDatabase.ItemIndex = lkpDatabase.Properties.GetDataSourceRowIndex("Name", "ET2000")
            End Using
        Catch ex As Exception
            ' Errors such as an unreachable server are shown but not rethrown, leaving the earlier
            ' database list in place.
            MessageBox.Show(ex.Message.ToString, "Migration Tool")
        End Try
    End Sub
End Class
