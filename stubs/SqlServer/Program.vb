' Stands in for SQL Server: starts the stand-in server.
' Usage: SqlServer [port] [database file] [--rebuild] [--scripts folder]
'   port           TCP port on 127.0.0.1 (default 14330)
'   database file  the SQLite file that holds the data (default bradeno.db in the temp folder)
'   --rebuild      build the file anew from the scripts even when it exists
'   --scripts      the folder of *.sql scripts (default: the database folder at the repository root)
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        Text.Encoding.RegisterProvider(Text.CodePagesEncodingProvider.Instance)
        Dim port = 14330
        Dim dbFile = Path.Combine(Path.GetTempPath(), "bradeno.db")
        Dim rebuild = False
        Dim scripts As String = Nothing
        Dim positional As New List(Of String)
        Dim i = 0
        While i < args.Length
            Select Case args(i).ToLowerInvariant()
                Case "--rebuild", "-rebuild", "/rebuild" : rebuild = True
                Case "--scripts" : i += 1 : scripts = args(i)
                Case Else : positional.Add(args(i))
            End Select
            i += 1
        End While
        If positional.Count > 0 Then port = CInt(positional(0))
        If positional.Count > 1 Then dbFile = positional(1)
        If scripts Is Nothing Then scripts = FindScripts()
        Dim eng As New Engine()
        eng.Open(Path.GetFullPath(dbFile), scripts, rebuild)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & port & " (database " & Path.GetFullPath(dbFile) & ")")
        Do
            Dim client = listener.AcceptTcpClient()
            Dim s As New TdsSession(client, eng)
            Dim th As New Thread(AddressOf s.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    ''' <summary>The database folder at the repository root, looked for upwards from the program and the current folder.</summary>
    Private Function FindScripts() As String
        For Each start In {AppContext.BaseDirectory, Directory.GetCurrentDirectory()}
            Dim d = New DirectoryInfo(start)
            While d IsNot Nothing
                Dim candidate = Path.Combine(d.FullName, "database")
                If Directory.Exists(candidate) AndAlso Directory.GetFiles(candidate, "*.sql").Length > 0 Then Return candidate
                d = d.Parent
            End While
        Next
        Return Path.Combine(Directory.GetCurrentDirectory(), "database")
    End Function
End Module
