''' <summary>
''' Starts MariaDB and the SQL Server stand-in when they are not running (stubs/SqlServer/start.sh),
''' which also puts RenroRia's connection-string file in place, and points Integrated Security at
''' the NTLM user file the script writes.
''' </summary>
Public Class StandIn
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
End Class
