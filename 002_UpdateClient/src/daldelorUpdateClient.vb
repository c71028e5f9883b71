Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Threading
Partial Public Class daldelorUpdateClient

    ''' <summary>
    ''' Runs the designer setup and then sets the height to 328, the collapsed size that
    ''' DetailButton_Click switches back to.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.Height = 328
    End Sub

    ''' <summary>
    ''' Thrown by Step_LookForUpdates when the query returns no row. The Activated handler catches
    ''' it on its own, so the main program is still started and no error is reported.
    ''' </summary>
    Private Class NoUpdateFoundException
        Inherits Exception
        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>
    ''' Makes the update sequence run only once. Activated fires again whenever the form regains
    ''' focus, for example after a message box closes.
    ''' </summary>
    Dim is_activated As Boolean = False
    ''' <summary>
    ''' Each Step_ method points these at its own row of status controls. After a step returns, the
    ''' Activated handler shows act_tick, and its catch blocks show act_cross, so the mark lands on
    ''' the step that was running.
    ''' </summary>
    Dim act_label As Label
    Dim act_tick, act_cross As PictureBox
    Dim ConnectionString As String
    Dim MyParams() As String = System.Environment.GetCommandLineArgs()
    ''' <summary>
    ''' The folder of the running executable, with a trailing separator, taken from the first
    ''' command-line argument. The config file, version.txt, downloaded archives, the extraction
    ''' target and the program to launch are all built from it.
    ''' </summary>
    Dim MyDir As String = New System.IO.FileInfo(MyParams(0)).DirectoryName & Path.DirectorySeparatorChar
    Dim Connection As SqlConnection
    Dim konfig As New BradeNoConfig(New BradeNoConfigDS)
    Dim UpdateURL As String
    Dim currentversion As String
    Dim sql As String = ""
    Dim UpdateTable As DataTable
    ''' <summary>
    ''' Named mutex that Step_WaitForStop acquires and holds until Step_StartNU closes it just
    ''' before launching the program.
    ''' </summary>
    Dim m As Mutex
    Dim NagyUtazasProgram As String = MyDir & "Nagy Utazás 3.exe"


    ''' <summary>
    ''' Unpacks every entry of the archive into extractFolder. Step_InstallUpdates passes MyDir, so
    ''' extracted files replace the installed ones in place.
    ''' </summary>
    Private Sub RarExtract(ByVal rarFileName As String, ByVal extractFolder As String)
        Dim r As New RARNET.Decompressor(rarFileName)
        r.UnPackAll(extractFolder)
    End Sub
    ''' <summary>
    ''' Produces month/day/year hour:minute:second.milliseconds text, and only the milliseconds are
    ''' zero-padded. For example, 5 March 2021 at 9:07:03.045 gives "3/5/2021 9:7:3.045".
    ''' </summary>
    Private Function DateTime2SQL(ByVal dt As DateTime) As String
        Return dt.Month.ToString & "/" & dt.Day.ToString & "/" & dt.Year.ToString & " " & dt.Hour.ToString & ":" & dt.Minute.ToString & ":" & dt.Second.ToString & "." & dt.Millisecond.ToString.PadLeft(3, "0")
    End Function
    Private Function ExecuteReader(ByVal CommandText As String, Optional ByVal Connection As SqlConnection = Nothing, Optional ByVal DataTable As DataTable = Nothing, Optional ByVal Parameters() As SqlParameter = Nothing) As DataTable
        Dim Command As New System.Data.SqlClient.SqlCommand(CommandText, New SqlConnection(ConnectionString))
        If Not IsNothing(Parameters) Then Command.Parameters.AddRange(Parameters)
        Dim Adapter As New System.Data.SqlClient.SqlDataAdapter(Command)
        Dim DT As DataTable
        Try
            If IsNothing(DataTable) Then
                DT = New DataTable
            Else
                DT = DataTable
            End If
            ' Fill opens and closes the connection itself. The Finally block disposes the
            ' connection, command and adapter whether Fill succeeds or throws, and Throw passes
            ' the exception on unchanged.
            Adapter.Fill(DT)
            Return DT
        Catch ex As Exception
            Throw
        Finally
            Command.Connection.Dispose()
            Command.Dispose()
            Adapter.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Opens a fresh connection from ConnectionString and returns the first column of the first
    ''' row. The connection is closed and disposed even when the command throws.
    ''' </summary>
    Private Function ExecuteScalar(ByVal CommandText As String, Optional ByVal Connection As SqlConnection = Nothing) As Object
        Dim Command As New System.Data.SqlClient.SqlCommand(CommandText, New SqlConnection(ConnectionString))
        Command.CommandType = CommandType.Text
        Try
            Command.Connection.Open()
            Return Command.ExecuteScalar
        Catch ex As Exception
            Throw
        Finally
            Command.Connection.Close()
            Command.Connection.Dispose()
            Command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Switches between the expanded height of 496, which reveals DetailTB, and the collapsed
    ''' height of 328. The image index shows which state is active.
    ''' </summary>
    Private Sub DetailButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailButton.Click
        If Me.Height.Equals(496) = False Then
            Me.Height = 496
            Me.DetailButton.ImageIndex = 1
            Me.DetailTB.SelectAll()
            Me.DetailTB.Focus()
        Else
            Me.Height = 328
            Me.DetailButton.ImageIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Passing False leaves the line open, so a later "done." or result appears on the same line as
    ''' the step's message.
    ''' </summary>
    Private Sub log(ByVal msg As String, Optional ByVal appendnl As Boolean = True)
        If appendnl Then
            Me.DetailTB.AppendText(msg & System.Environment.NewLine)
        Else
            Me.DetailTB.AppendText(msg)
        End If
    End Sub
    ''' <summary>
    ''' Fills konfig from the file and substitutes its values into the placeholder template that
    ''' Step_ReadConfig must put into ConnectionString first. A missing file throws from the
    ''' FileStream constructor and reaches the Activated handler.
    ''' </summary>
    Private Function ReadConfig(ByVal fn As String) As Boolean
        Dim f As FileStream
        Dim sr As StreamReader
        Try
            f = New FileStream(fn, FileMode.Open)
            sr = New StreamReader(f)
            konfig.FromString(sr.ReadToEnd)
            ' The data source becomes "host,port", the SqlClient form for a TCP port. For example,
            ' host db1 with port 1433 gives "db1,1433".
            ConnectionString = ConnectionString.Replace("#SQLSERVER#", konfig.SQLHostname & "," & konfig.SQLPort.ToString)
            ConnectionString = ConnectionString.Replace("#LOGIN#", konfig.SQLLogin)
            ConnectionString = ConnectionString.Replace("#PASSWORD#", konfig.GetSQLpassword)
            ConnectionString = ConnectionString.Replace("#DATABASE#", konfig.SQLDatabase)
            ConnectionString = ConnectionString.Replace("#TIMEOUT#", konfig.SQLTimeOut)
            ConnectionString = ConnectionString.Replace("#PCKSIZE#", konfig.SQLPacketSize)
            ConnectionString = ConnectionString.Replace("#ENCRYPT#", konfig.SQLEncryption)
            Connection = New SqlConnection(ConnectionString)
            UpdateURL = konfig.iServer_UpdateURL
            Return True
        Finally
            If Not IsNothing(sr) Then sr.Close()
            If Not IsNothing(f) Then f.Close()
        End Try
    End Function
    Private Sub Step_WaitForStop()
        act_label = l_waitforstop
        act_tick = t_waitforstop
        act_cross = c_waitforstop
        act_label.Visible = True
        log("Waiting Nagy Utazas 3 to stop...", False)
        Application.DoEvents()
        Dim isnew As Boolean
        ' Asks for initial ownership of the named mutex, then retries in 500 ms waits while
        ' pumping messages so the form keeps repainting. The loop ends once WaitOne succeeds, and
        ' the thread keeps ownership until Step_StartNU.
        m = New Mutex(True, "NagyUtazás3", isnew)
        Do
            isnew = m.WaitOne(500, True)
            Application.DoEvents()
        Loop Until isnew
        log("done.", True)
    End Sub
    Private Sub Step_ReadConfig()
        act_label = l_readconf
        act_tick = t_readconf
        act_cross = c_readconf
        act_label.Visible = True
        log("Reading BradeNo config...", False)
        Application.DoEvents()
        ' Resets to the template with #...# placeholders on every call, so ReadConfig always
        ' substitutes into fresh text.
        ConnectionString = "connection timeout=#TIMEOUT#;packet size=#PCKSIZE#;user id=#LOGIN#;data source=#SQLSERVER#;persist security info=True;initial catalog=#DATABASE#;password=#PASSWORD#;encrypt=#ENCRYPT#"
        ReadConfig(MyDir & "bradeno.cfg")
        log("done.", True)
    End Sub
    Private Sub Step_CheckCurrentVersion()
        act_label = l_checkversion
        act_tick = t_checkversion
        act_cross = c_checkversion
        act_label.Visible = True
        log("Checking for current version.txt: ", False)
        Application.DoEvents()
        ' Reads only the first line as the current version, then deletes the file. A later run
        ' without the file fails here and ends in the general error handler.
        Dim fs As New FileStream(MyDir & "version.txt", FileMode.Open)
        Dim sr As New StreamReader(fs)
        currentversion = sr.ReadLine()
        sr.Close()
        fs.Close()
        File.Delete(MyDir & "version.txt")
        log(currentversion, True)
    End Sub
    Private Sub Step_LookForUpdates()
        act_label = l_checkforupdates
        act_tick = t_checkforupdates
        act_cross = c_checkforupdates
        act_label.Visible = True
        log("Looking for available updates...", False)
        Application.DoEvents()
        ' Selects the single newest active release whose version VersionCompare rates above the
        ' current one and whose release date is not in the future. The version is passed as a
        ' parameter, while the date is written as a literal by DateTime2SQL.
        sql = "SELECT TOP 1 * FROM istUpdate WHERE update_SysActive=1 AND update_ProgramVersion<>'' AND [dbo].[VersionCompare](update_ProgramVersion, @currentversion)=1 AND update_ReleaseDate<='" & DateTime2SQL(Date.Now) & "' ORDER BY update_ReleaseDate DESC"
        ' Concatenating with "" turns Nothing, which ReadLine returns for an empty file, into an
        ' empty string, so the parameter always carries a value.
        UpdateTable = ExecuteReader(sql, Nothing, Nothing, New SqlParameter() {New SqlParameter("@currentversion", "" & currentversion)})
        If UpdateTable.Rows.Count = 0 Then Throw New NoUpdateFoundException
        log(UpdateTable.Rows.Count.ToString, True)
    End Sub
    ''' <summary>
    ''' For each row, at most one because of TOP 1, downloads the archive named by
    ''' update_ProgramURL, extracts it into MyDir and deletes it. The counter feeds the n/total
    ''' progress label.
    ''' </summary>
    Private Sub Step_InstallUpdates()
        Dim s As Stream
        Dim fs As FileStream
        Dim n As Integer = 0
        Dim fn As String
        act_label = l_installupdate
        act_tick = t_installupdate
        act_cross = c_installupdate
        act_label.Visible = True
        For Each dr As DataRow In UpdateTable.Rows
            Try
                n += 1
                log("Updating to version: " + dr.Item("update_ProgramVersion"), True)
                ' update_ProgramURL serves as both the local file name under MyDir and the path
                ' appended to UpdateURL, so it must be relative.
                fn = MyDir + dr.Item("update_ProgramURL")
                Dim geturl As String = UpdateURL + dr.Item("update_ProgramURL")
                log("Getting " & geturl, True)
                act_label.Text = "Frissítés telepítése (" & n.ToString & "/" & UpdateTable.Rows.Count.ToString & ") ..."
                Application.DoEvents()
                fs = New FileStream(fn, FileMode.Create)
                Dim myWebRequest As WebRequest
                Dim myWebResponse As WebResponse
                myWebRequest = WebRequest.Create(geturl)
                ' An empty proxy makes the request go directly to the server, bypassing any system
                ' proxy settings.
                myWebRequest.Proxy = GlobalProxySelection.GetEmptyWebProxy
                myWebResponse = myWebRequest.GetResponse()
                s = myWebResponse.GetResponseStream()
                Dim buflen As Integer = 65536
                Dim data(buflen) As Byte
                ' Copies the response to the file in 64 KB reads until Read returns 0, which marks
                ' the end of the stream.
                Dim bytesRead As Integer = s.Read(data, 0, buflen)
                Do While bytesRead > 0
                    fs.Write(data, 0, bytesRead)
                    bytesRead = s.Read(data, 0, buflen)
                Loop
                fs.Close()
                s.Close()
                log("Extracting " & fn & ": ", False)
                RarExtract(fn, MyDir)
                log("done.", True)
            Finally
                If Not IsNothing(fs) Then fs.Close()
                If Not IsNothing(s) Then s.Close()
                Try
                    File.Delete(fn)
                Catch ex As Exception
                End Try
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Closing the mutex gives up its name so the launched program can take it. Shell starts the
    ''' executable without waiting, and closing the form ends the updater. The no-update path also
    ''' comes through here.
    ''' </summary>
    Private Sub Step_StartNU()
        act_cross = c_startnu
        l_startnu.Visible = True
        log("Executing Nagy Utazas 3 ...", True)
        Application.DoEvents()
        m.Close()
        Shell(NagyUtazasProgram)
        Me.Close()
    End Sub
    ''' <summary>
    ''' The steps must run in this order, because each relies on state set by the one before: the
    ''' held mutex, ConnectionString, currentversion and then UpdateTable.
    ''' </summary>
    Private Sub daldelorUpdateClient_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            If Not is_activated Then
                is_activated = True
                log(" BradeNo Client Updater Tool", True)
                log("-=========================-", True)
                log("My directory: " & MyDir, True)
                Step_WaitForStop()
                act_tick.Visible = True
                Step_ReadConfig()
                act_tick.Visible = True
                Step_CheckCurrentVersion()
                act_tick.Visible = True
                Step_LookForUpdates()
                act_tick.Visible = True
                Step_InstallUpdates()
                act_tick.Visible = True
                Step_StartNU()
            End If
        Catch ex As NoUpdateFoundException
            ' Having no update is not treated as a failure: the step is crossed, the user is told,
            ' and the program is launched as usual.
            act_cross.Visible = True
            MsgBox("Nincs elérhető frissítés az adatbázisban.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "NU3 frissítés")
            Step_StartNU()
        Catch ex As System.UnauthorizedAccessException
            ' For read-only files, the handler enables the close box and the details button so the
            ' user can read the log, and the main program is not started.
            Me.ControlBox = True
            act_cross.Visible = True
            DetailButton.Visible = True
            log(ex.ToString, True)
            MsgBox("A Nagy Utazás 3 könyvtárban egy vagy több file írásvédett. Szüntesse meg az írásvédettséget és futtassa újra a Nagy Utazást!", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "NU3 frissítés hiba")
        Catch ex As Exception
            Me.ControlBox = True
            act_cross.Visible = True
            DetailButton.Visible = True
            log(ex.ToString, True)
            ' The last query text is logged only once a query has been built, which helps diagnose
            ' failures in Step_LookForUpdates.
            If sql.Length > 0 Then log(sql, True)
            MsgBox("A telepítés sikertelen. A 'Részletek' gombra kattintva információkat kaphat az elvégzett műveletekről.", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "NU3 telepítés hiba")
        End Try
    End Sub
End Class
