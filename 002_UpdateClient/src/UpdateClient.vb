Imports System.Threading
Imports System.Data.SqlClient
Imports System.IO


Module UpdateClient
    Private ConnectionString As String
    Private MyParams() As String = Environment.GetCommandLineArgs()
    ''' <summary>
    ''' MyParams(0) is the running executable's path, so MyDir is that executable's folder with a
    ''' trailing backslash appended, and every local file path below is built by adding a name to
    ''' it.
    ''' </summary>
    Private MyDir As String = (New IO.FileInfo(MyParams(0))).DirectoryName & "\"
    Private Connection As SqlConnection
    ''' <summary>
    ''' konfig is filled by ReadConfig from the text of the config file; its SQL settings go into
    ''' ConnectionString and its update URL setting goes into UpdateURL.
    ''' </summary>
    Private konfig As New BradeNoConfig(New BradeNoConfigDS)
    Private UpdateURL As String
    Private NagyUtazasProgram As String = MyDir & "Nagy Utazás 3.exe"

    ''' <summary>
    ''' Each call builds a fresh connection from ConnectionString, so ReadConfig must already have
    ''' replaced its placeholders; Fill opens and closes that connection itself, and the rows go
    ''' into the DataTable passed in or else into a new one.
    ''' </summary>
    Private Function ExecuteReader(ByVal CommandText As String, Optional ByVal Connection As SqlConnection = Nothing, Optional ByVal DataTable As System.Data.DataTable = Nothing) As DataTable
        Dim cmd As New SqlCommand(CommandText, New SqlConnection(ConnectionString))
        Dim ad As New SqlDataAdapter(cmd)
        Dim dt As  System.Data.DataTable

        Try
            If IsNothing(DataTable) Then
                dt = New DataTable
            Else
                dt = DataTable
            End If
            ad.Fill(dt)
        Catch ex As Exception
            Throw
        Finally
            ' Disposing in Finally releases the connection, command and adapter whether Fill
            ' succeeded or its exception was rethrown.
            cmd.Connection.Dispose()
            cmd.Dispose()
            ad.Dispose()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Opens a new connection from ConnectionString, returns the first column of the first result
    ''' row, and closes and disposes the connection in Finally.
    ''' </summary>
    Private Function ExecuteScalar(ByVal CommandText As String, Optional ByVal Connection As SqlConnection = Nothing) As Object
        Dim cmd As New SqlCommand(CommandText, New SqlConnection(ConnectionString))

        cmd.CommandType = CommandType.Text
        Try
            cmd.Connection.Open()
            Return cmd.ExecuteScalar()
        Catch ex As Exception
            Throw
        Finally
            cmd.Connection.Close()
            cmd.Connection.Dispose()
            cmd.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Returns False only for a missing file or a SqlException, after printing a message; any other
    ''' exception reaches the caller, which in Main is the outer Catch.
    ''' </summary>
    Private Function ReadConfig(ByVal fn As String) As Boolean
        Dim fs As FileStream
        Dim str As StreamReader

        Try
            Try
                fs = New FileStream(fn, FileMode.Open)
                str = New StreamReader(fs)
                konfig.FromString(str.ReadToEnd)

                ' Host and port are joined with a comma, so host db1 and port 1433 give data
                ' source=db1,1433.
                ConnectionString = ConnectionString.Replace("#SQLSERVER#", konfig.SQLHostname & "," & konfig.SQLPort.ToString)
                ConnectionString = ConnectionString.Replace("#LOGIN#", konfig.SQLLogin)
                ConnectionString = ConnectionString.Replace("#PASSWORD#", konfig.GetSQLpassword)
                ConnectionString = ConnectionString.Replace("#DATABASE#", konfig.SQLDatabase)
                ConnectionString = ConnectionString.Replace("#TIMEOUT#", konfig.SQLTimeOut)
                ConnectionString = ConnectionString.Replace("#PCKSIZE#", konfig.SQLPacketSize)
                ConnectionString = ConnectionString.Replace("#ENCRYPT#", konfig.SQLEncryption)

                Connection = New SqlConnection(ConnectionString)

                '************************************************************************** Program Updating
                UpdateURL = konfig.iServer_UpdateURL

                Return True
            Catch ex As FileNotFoundException
                Console.WriteLine("Cannot open config file: " & fn)
                Return False
            Catch ex As SqlException
                Console.WriteLine("SQL server unavailablle")
                Return False
            End Try
        Finally
            ' str or fs is still Nothing when the FileStream constructor threw, hence the checks
            ' before closing.
            If Not IsNothing(str) Then
                str.Close()
            End If
            If Not IsNothing(fs) Then
                fs.Close()
            End If
        End Try
    End Function


    Private d As RARNET.Decompressor
    ''' <summary>
    ''' Unpacks every entry of the archive into extractFolder.
    ''' </summary>
    Private Sub RarExtract(ByVal rarFileName As String, ByVal extractFolder As String)
        d = New RARNET.Decompressor(rarFileName)
        d.UnPackAll(extractFolder)
    End Sub

    Sub Main()
        Dim sql As String
        Dim fs As FileStream
        Dim str As StreamReader
        Dim vn As String
        Dim fn As String
        Dim createdNew As Boolean

        Try
            Console.WriteLine(" BradeNo Client Updater Tool")
            Console.WriteLine("-=========================-" & Environment.NewLine)

            Console.WriteLine("My directory: " & MyDir)

            Console.Write("Waiting Nagy Utazas 3 to stop...")
            ' With initialOwned True the mutex is already held when createdNew comes back True,
            ' and WaitOne returns at once; otherwise WaitOne blocks until the process holding that
            ' name releases it.
            Dim waitMutex As New Mutex(True, "NagyUtazás3", createdNew)
            waitMutex.WaitOne()
            Console.WriteLine("done.")

            Console.Write("Reading BradeNo config...")
            ' The #NAME# placeholders are replaced by ReadConfig.
            ConnectionString = "connection timeout=#TIMEOUT#;packet size=#PCKSIZE#;user id=#LOGIN#;data source=#SQLSERVER#;persist security info=True;initial catalog=#DATABASE#;password=#PASSWORD#;encrypt=#ENCRYPT#"

            ' On failure the console waits for Enter so the message can be read, then exits with
            ' code -1.
            If Not ReadConfig(MyDir & "bradeno.cfg") Then
                Console.ReadLine()
                Environment.Exit(-1)
            End If

            Console.WriteLine("done.")

            Console.Write("Checking for current version.txt: ")
            ' Only the first line of version.txt is read as the current version, and the file is
            ' then deleted; a missing file throws to the outer handler.
            fs = New FileStream(MyDir & "version.txt", FileMode.Open)
            str = New StreamReader(fs)
            vn = str.ReadLine
            str.Close()
            fs.Close()
            File.Delete(MyDir & "version.txt")
            Console.WriteLine(vn)

            Console.WriteLine("Looking for available updates...")

            ' Picks the single newest active release for which VersionCompare against the current
            ' version returns 1 and whose release date is not in the future; single quotes in vn
            ' are doubled.
            sql = "SELECT TOP 1 * FROM istUpdate WHERE update_SysActive = 1 AND update_ProgramVersion <> '' AND [dbo].[VersionCompare](update_ProgramVersion, '" & Replace(vn, "'", "''") & "') = 1" & _
                    " AND update_ReleaseDate <= '" & DateTime2SQL(Date.Now) & "' ORDER BY update_ReleaseDate DESC"

            Dim dt As DataTable
            Dim row As DataRow

            dt = ExecuteReader(sql)

            If dt.Rows.Count = 0 Then
                Console.WriteLine("No new updates available")
            Else
                For Each row In dt.Rows
                    ' Each returned row is checked once more against the local clock before it is
                    ' downloaded.
                    If (DateTime.Now > CDate(row("update_ReleaseDate"))) Then
                        ' update_ProgramURL serves both as the path appended to UpdateURL and as
                        ' the local file name under MyDir.
                        fn = MyDir + row("update_ProgramURL")
                        Dim url As String = UpdateURL + row("update_ProgramURL")
                        Console.WriteLine("Updating to version " + row("update_ProgramVersion"))
                        fs = New FileStream(fn, FileMode.Create)
                        Console.WriteLine("Getting " + url)
                        Dim wRQ As System.Net.WebRequest
                        Dim wRP As System.Net.WebResponse
                        Dim wSR As System.IO.Stream
                        wRQ = System.Net.WebRequest.Create(url)
                        wRP = wRQ.GetResponse()
                        wSR = wRP.GetResponseStream()
                        Const BUFSIZE = 64 * 1024
                        ' A VB array bound is inclusive, so data holds BUFSIZE + 1 bytes, while
                        ' each Read asks for at most BUFSIZE.
                        Dim data(BUFSIZE) As Byte
                        Dim n As Integer = wSR.Read(data, 0, BUFSIZE)
                        ' Copying stops when Read returns 0, which marks the end of the response
                        ' stream.
                        Do While n > 0
                            fs.Write(data, 0, n)
                            n = wSR.Read(data, 0, BUFSIZE)
                        Loop
                        fs.Close()
                        wSR.Close()

                        ' The archive is unpacked into the program folder; the Finally block then
                        ' deletes the downloaded archive.
                        RarExtract(fn, MyDir)
                    End If
                Next
            End If
            Console.WriteLine("done.")

            Console.WriteLine("Executing Nagy Utazas 3 ...")
            ' The mutex handle is closed before the program starts, so this process no longer
            ' holds it.
            waitMutex.Close()
            Shell(NagyUtazasProgram, AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            Console.WriteLine(ex.ToString)
            Console.ReadLine()
            Environment.Exit(-1)
        Finally
            ' fn is set only when an update was downloaded, so the delete runs only then, and it
            ' runs after an error as well.
            If Not IsNothing(fn) Then
                File.Delete(fn)
            End If
        End Try
    End Sub

    Private Function DateTime2SQL(ByVal dt As Date) As String
        ' Fields are written month/day/year and are not padded, except milliseconds, which are
        ' padded to three digits; 14:07:09 with 45 ms gives 14:7:9.045.
        Return (dt.Month.ToString + "/" + dt.Day.ToString + "/" + dt.Year.ToString + " " + dt.Hour().ToString + ":" + dt.Minute.ToString + ":" + dt.Second.ToString + "." + dt.Millisecond.ToString.PadLeft(3, "0"))
    End Function

End Module
