Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Data.SqlClient

' Starts the SQL Server stand-in (stubs/SqlServer) on a free port of this machine with a fresh database
' built from database/*.sql, and stops it again.
Public Class SqlStandIn
    Implements IDisposable

    Public ReadOnly Port As Integer = FreePort()
    Private ReadOnly dbFile As String = Path.Combine(Path.GetTempPath(), "updateclient-tests-" & Guid.NewGuid.ToString("N") & ".db")
    Private ReadOnly server As Process

    Public Sub New()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(root, "BRADENO.sln"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim info As New ProcessStartInfo("dotnet", """" & Path.Combine(root, "stubs", "SqlServer", "bin", "Debug", "SqlServer.dll") & """ " & Port & " """ & dbFile & """")
        info.WorkingDirectory = root
        info.UseShellExecute = False
        server = Process.Start(info)
        Dim until As Date = Now.AddSeconds(90)
        Do
            Try
                Using c As New SqlConnection(ConnectionString)
                    c.Open()
                End Using
                Exit Do
            Catch ex As Exception When Now < until AndAlso Not server.HasExited
                Threading.Thread.Sleep(300)
            End Try
        Loop
    End Sub

    Public ReadOnly Property ConnectionString() As String
        Get
            Return "data source=127.0.0.1," & Port & ";initial catalog=BRADENO;user id=sa;password=sa;encrypt=False;connection timeout=5"
        End Get
    End Property

    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using c As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, c)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            c.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Shared Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not server.HasExited Then server.Kill()
        server.WaitForExit(5000)
        ' A later stand-in may get the same port, and with it the same connection string: the pooled
        ' connections to this one would then be handed out as open, and fail on their first read.
        SqlConnection.ClearAllPools()
        File.Delete(dbFile)
    End Sub
End Class
