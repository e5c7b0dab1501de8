Imports System.Windows.Forms

''' <summary>Tests that rewrite whole databases run on their own, after the others.</summary>
<CollectionDefinition("Whole databases", DisableParallelization:=True)>
Public Class WholeDatabases
End Class

''' <summary>
''' The two database tools of Secured Setup, run as their user runs them over the SQL Server
''' stand-in: MigrationTool copies the legacy ET2000 database and the document folders into
''' ET2000TS and logs what it did; RestoreETDB puts ET2000TS back from a backup file.
''' </summary>
<Collection("Whole databases")>
Public Class DatabaseToolsTests
    Implements IClassFixture(Of StandIn)

    <Fact>
    Public Sub MigrateCopiesTheLegacyRowsAndDocumentsIntoET2000TSAndLogsEachTable()
        ' A system drive of its own: the legacy documents under ETXXI, the installed program's folder.
        Dim drive As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim savedDrive As String = Environment.GetEnvironmentVariable("SystemDrive")
        Environment.SetEnvironmentVariable("SystemDrive", drive)
        Dim installed As String = Directory.CreateDirectory(Path.Combine(drive, "Program Files/braneTra/Energy Trac")).FullName
        Directory.CreateDirectory(Path.Combine(drive, "ETXXI/Invoice/2024"))
        File.WriteAllText(Path.Combine(drive, "ETXXI/Invoice/2024/INV1.PRN"), "INVOICE 1")
        ' The legacy table has a column ET2000TS no longer has; its row ~1 replaces the one here.
        Legacy("CREATE TABLE tblMstTerms (chrTermsCode CHAR(2) NOT NULL PRIMARY KEY, chrDescription CHAR(30), chrOldCode CHAR(4))")
        Legacy("INSERT INTO tblMstTerms VALUES (@p0, @p1, @p2), (@p3, @p4, @p5)", "~1", "Net 10", "N10", "~2", "Net 20", "N20")
        StandIn.Execute("INSERT INTO tblMstTerms (chrTermsCode, chrDescription) VALUES (@p0, @p1)", "~1", "Due now")
        ' Another legacy database, for the second run.
        Legacy("CREATE DATABASE ET2000OLD")
        Legacy("CREATE TABLE ET2000OLD.tblMstTerms (chrTermsCode CHAR(2) NOT NULL PRIMARY KEY, chrDescription CHAR(30))")
        Legacy("INSERT INTO ET2000OLD.tblMstTerms VALUES (@p0, @p1)", "~3", "Net 30")
        Try
            Using form As New MigrationTool.DBMigration
                form.Show()
                Dim shown = MessageBoxes.Answer(Sub() MessageBoxes.Click(form, "btnMigrate"), DialogResult.OK)
                Assert.Equal({"Migration completed successfully."}, shown)
                ' The database picked to migrate from is the one copied.
                DirectCast(form.Controls.Find("lkpDatabase", True)(0), DevExpress.XtraEditors.LookUpEdit).EditValue = "ET2000OLD"
                MessageBoxes.Answer(Sub() MessageBoxes.Click(form, "btnMigrate"), DialogResult.OK)
                Assert.Equal("Net 30", StandIn.Scalar("SELECT chrDescription FROM tblMstTerms WHERE chrTermsCode = @p0", "~3"))
                ' A file where a folder of the program should go: the copy fails, and so does the migration.
                File.WriteAllText(Path.Combine(installed, "Payment"), "")
                Directory.CreateDirectory(Path.Combine(drive, "ETXXI/Payment"))
                shown = MessageBoxes.Answer(Sub() MessageBoxes.Click(form, "btnMigrate"), DialogResult.OK, DialogResult.OK)
                Assert.StartsWith("Failed in migrating the data.", shown.Last())
            End Using
            Assert.Equal("Net 10", StandIn.Scalar("SELECT chrDescription FROM tblMstTerms WHERE chrTermsCode = @p0", "~1"))
            Assert.Equal("Net 20", StandIn.Scalar("SELECT chrDescription FROM tblMstTerms WHERE chrTermsCode = @p0", "~2"))
            Assert.Equal("INVOICE 1", File.ReadAllText(Path.Combine(installed, "Invoice/2024/INV1.PRN")))
            Dim log As String = File.ReadAllText(Path.Combine(installed, "MigrationLog.txt"))
            Assert.Contains("tblMstTerms: 2 row(s) copied from ET2000.", log)
            Assert.Contains("tblMstCustomer: not in ET2000, nothing copied.", log)
            Assert.Contains("Copied files from " & drive & "\ETXXI\Invoice to " & drive & "\Program Files\braneTra\Energy Trac\Invoice", log)
        Finally
            Environment.SetEnvironmentVariable("SystemDrive", savedDrive)
            StandIn.Execute("DELETE FROM tblMstTerms WHERE chrTermsCode LIKE @p0", "~%")
            Legacy("DROP TABLE tblMstTerms")
            Legacy("DROP DATABASE ET2000OLD")
            Directory.Delete(drive, True)
        End Try
    End Sub

    <Fact>
    Public Sub RestorePutsET2000TSBackAsTheBackupHadIt()
        Dim backup As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".bak")
        StandIn.Execute("INSERT INTO tblMstTerms (chrTermsCode, chrDescription) VALUES (@p0, @p1)", "~R", "Before the backup")
        StandIn.Execute("BACKUP DATABASE ET2000TS TO DISK = @p0", backup)
        StandIn.Execute("UPDATE tblMstTerms SET chrDescription = @p0 WHERE chrTermsCode = @p1", "After the backup", "~R")
        Try
            Using form As New WindowsApplication1.RestoreETDB
                form.Show()
                ' What Browse leaves when the user picks the file.
                form.Controls.Find("txtFileName", True)(0).Text = backup
                form.GetType().GetField("blnBrowsefile", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, True)
                Dim shown = MessageBoxes.Answer(Sub() MessageBoxes.Click(form, "SimpleButton1"), DialogResult.Yes, DialogResult.OK)
                Assert.Equal("Restore of ET2000TS Complete!", shown.Last())
            End Using
            Assert.Equal("Before the backup", StandIn.Scalar("SELECT chrDescription FROM tblMstTerms WHERE chrTermsCode = @p0", "~R"))
        Finally
            StandIn.Execute("DELETE FROM tblMstTerms WHERE chrTermsCode = @p0", "~R")
            File.Delete(backup)
        End Try
    End Sub

    <Fact>
    Public Sub ARestoreWithoutAUsableBackupSaysSoAndKeepsET2000TS()
        Dim rows As Object = StandIn.Scalar("SELECT COUNT(*) FROM tblMstConfig")
        Using form As New WindowsApplication1.RestoreETDB
            form.Show()
            ' Nothing browsed, and no default file where the OS name gives none.
            Dim shown = MessageBoxes.Answer(Sub() MessageBoxes.Click(form, "SimpleButton1"), DialogResult.Yes, DialogResult.OK)
            Assert.Equal("Database backup file not found in default location. Please Browse backup file", shown.Last())
            ' A browsed file the server cannot open.
            form.Controls.Find("txtFileName", True)(0).Text = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".bak")
            form.GetType().GetField("blnBrowsefile", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, True)
            shown = MessageBoxes.Answer(Sub() MessageBoxes.Click(form, "SimpleButton1"), DialogResult.Yes, DialogResult.OK)
            Assert.StartsWith("Microsoft.SqlServer.Management.Smo.SmoException: Restore failed for Server", shown.Last())
            Assert.Contains("Cannot open backup device", shown.Last())
        End Using
        Assert.Equal(rows, StandIn.Scalar("SELECT COUNT(*) FROM tblMstConfig"))
    End Sub

    ''' <summary>Runs SQL on the legacy database ET2000 through the stand-in.</summary>
    Private Shared Sub Legacy(sql As String, ParamArray values() As Object)
        Using conn As New SqlConnection("Data Source=(local)\EnergyTrac;Initial Catalog=ET2000;Integrated Security=SSPI"), cmd As New SqlCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
