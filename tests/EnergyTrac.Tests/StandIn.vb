Imports System.Windows.Forms

''' <summary>
''' Starts MariaDB and the SQL Server stand-in when they are not running (stubs/SqlServer/start.sh),
''' which also puts RenroRia's connection-string file in place, and points Integrated Security at
''' the NTLM user file the script writes. At the class's end it takes out of the program's folder
''' what the class's tests left there.
''' </summary>
Public Class StandIn
    Implements IDisposable

    ' What lay in the program's folder (the test host's: the program files its documents, logs and
    ' backups there, and the tests put its pictures there) when the class began.
    Private ReadOnly found As New HashSet(Of String)(Directory.GetFileSystemEntries(Application.StartupPath, "*", SearchOption.AllDirectories))

    Public Sub New()
        Dim root As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(New Uri(GetType(StandIn).Assembly.CodeBase).LocalPath), "../../../.."))
        Using p As Process = Process.Start(New ProcessStartInfo("bash", Path.Combine(root, "stubs/SqlServer/start.sh")) With {.UseShellExecute = False})
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("stubs/SqlServer/start.sh failed")
        End Using
        If Environment.GetEnvironmentVariable("NTLM_USER_FILE") Is Nothing Then
            Environment.SetEnvironmentVariable("NTLM_USER_FILE", Path.Combine(Environment.GetEnvironmentVariable("HOME"), ".config/EnergyTrac/ntlm_user"))
        End If
    End Sub

    ''' <summary>Runs SQL on ET2000TS through the stand-in, with @p0, @p1 … as parameters.</summary>
    Public Shared Sub Execute(sql As String, ParamArray values() As Object)
        Using conn As New SqlConnection(File.ReadAllText("/EnergyTrac/ETConnectionString.txt")), cmd As New SqlCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The first value a query on ET2000TS gives, with @p0, @p1 … as parameters.</summary>
    Public Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using conn As New SqlConnection(File.ReadAllText("/EnergyTrac/ETConnectionString.txt")), cmd As New SqlCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Takes out of the program's folder each file and folder the class's tests left there, so
    ''' that the next class and the next run find the folder as a fresh machine has it.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each entry In Directory.GetFileSystemEntries(Application.StartupPath, "*", SearchOption.AllDirectories)
            If found.Contains(entry) Then Continue For
            If Directory.Exists(entry) Then Directory.Delete(entry, True) Else File.Delete(entry)
        Next
    End Sub
End Class
