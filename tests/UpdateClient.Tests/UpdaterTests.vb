Imports System.IO
Imports System.Net
Imports System.Reflection
Imports Xunit

' The updater form's own steps, run in the order its Activated handler runs them, against istUpdate rows in
' the SQL Server stand-in and an update server on this machine that serves data/update.rar.
Public Class UpdaterTests
    Implements IClassFixture(Of SqlStandIn), IDisposable

    ''' <summary>
    ''' xUnit hands every test in this class the one SqlStandIn from the class fixture, but builds a
    ''' new UpdaterTests for each test, so the constructor and Dispose run around every test.
    ''' </summary>
    Private ReadOnly db As SqlStandIn
    ' The updater finds its program folder from its command line, as when it is started from that folder:
    ' here the folder of the test runner that sits beside the updater.
    Private ReadOnly programDir As String = New FileInfo(Environment.GetCommandLineArgs()(0)).DirectoryName
    Private ReadOnly web As New HttpListener
    ''' <summary>
    ''' FreePort has the system pick a loopback port and then releases it, and the HttpListener
    ''' takes that port here under the /update/ prefix, so the config's update URL points at this
    ''' test's own server.
    ''' </summary>
    Private ReadOnly updateURL As String = "http://127.0.0.1:" & SqlStandIn.FreePort() & "/update/"
    ''' <summary>
    ''' Serve runs on listener callback threads, so it counts requests with Interlocked. The count
    ''' starts at zero for each test because each test gets a fresh instance.
    ''' </summary>
    Private requests As Integer

    ''' <summary>
    ''' Emptying istUpdate first means a test sees only the rows it adds. BeginGetContext arms the
    ''' first accept, and Serve re-arms it after each request.
    ''' </summary>
    Public Sub New(ByVal db As SqlStandIn)
        Me.db = db
        db.Execute("DELETE FROM istUpdate")
        web.Prefixes.Add(updateURL)
        web.Start()
        web.BeginGetContext(AddressOf Serve, Nothing)
    End Sub

    ''' <summary>
    ''' After Dispose closes the listener, EndGetContext throws. Serve then returns without
    ''' re-arming, which ends the chain of callbacks.
    ''' </summary>
    Private Sub Serve(ByVal result As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            context = web.EndGetContext(result)
        Catch ex As Exception
            Return
        End Try
        Threading.Interlocked.Increment(requests)
        ' Only the last path segment is used, so a request for /update/update.rar is answered from
        ' data/update.rar beside the test assembly. Any other name gets a 404.
        Dim file As String = Path.Combine(Path.GetDirectoryName(GetType(UpdaterTests).Assembly.Location), "data", Path.GetFileName(context.Request.Url.AbsolutePath))
        If IO.File.Exists(file) Then
            Dim bytes As Byte() = IO.File.ReadAllBytes(file)
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        Else
            context.Response.StatusCode = 404
        End If
        context.Response.Close()
        web.BeginGetContext(AddressOf Serve, Nothing)
    End Sub

    ' A program folder as the updater finds it: bradeno.cfg written by its own BradeNoConfig, version.txt,
    ' and the main program (here a program that leaves a mark in the folder it is started from).
    Private Function NewUpdater(ByVal currentVersion As String) As daldelorUpdateClient
        Dim konfig As New BradeNoConfig(New BradeNoConfigDS)
        konfig.SQLHostname = "127.0.0.1"
        konfig.SQLPort = db.Port
        konfig.SQLDatabase = "BRADENO"
        konfig.SQLLogin = "sa"
        konfig.SQLPassword = "sa"
        konfig.SQLEncryption = False
        konfig.SQLPacketSize = 4096
        konfig.SQLTimeOut = 5
        konfig.iServer_UpdateURL = updateURL
        File.WriteAllText(Path.Combine(programDir, "bradeno.cfg"), konfig.ToString())
        ' The version in this file is what the updater compares the istUpdate versions against.
        File.WriteAllText(Path.Combine(programDir, "version.txt"), currentVersion & Environment.NewLine)
        WriteMarkingProgram(Path.Combine(programDir, "Nagy Utazás 3.exe"))
        ' The updater is built only after its folder holds the config, the version file and the
        ' program it will start.
        Return New daldelorUpdateClient
    End Function

    ''' <summary>A program whose Main writes "started" into its own base folder (where the real one finds its DLLs).</summary>
    Private Shared Sub WriteMarkingProgram(ByVal file As String)
        ' Builds a small executable in memory, saves it to the temp folder and copies it over the
        ' given file. Copying with overwrite replaces any program already there.
        Dim asm As Emit.AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName("MarkingProgram"), Emit.AssemblyBuilderAccess.Save, Path.GetTempPath())
        Dim type As Emit.TypeBuilder = asm.DefineDynamicModule("MarkingProgram", "MarkingProgram.exe").DefineType("Program", TypeAttributes.Public)
        Dim main As Emit.MethodBuilder = type.DefineMethod("Main", MethodAttributes.Public Or MethodAttributes.Static, GetType(Void), Type.EmptyTypes)
        Dim il As Emit.ILGenerator = main.GetILGenerator()
        ' Stack order: BaseDirectory and then "started" are pushed, Combine pops both and pushes
        ' the path, then "x" is pushed and WriteAllText(path, "x") pops both.
        il.Emit(Emit.OpCodes.Call, GetType(AppDomain).GetProperty("CurrentDomain").GetGetMethod())
        il.Emit(Emit.OpCodes.Callvirt, GetType(AppDomain).GetProperty("BaseDirectory").GetGetMethod())
        il.Emit(Emit.OpCodes.Ldstr, "started")
        il.Emit(Emit.OpCodes.Call, GetType(Path).GetMethod("Combine", New Type() {GetType(String), GetType(String)}))
        il.Emit(Emit.OpCodes.Ldstr, "x")
        il.Emit(Emit.OpCodes.Call, GetType(File).GetMethod("WriteAllText", New Type() {GetType(String), GetType(String)}))
        il.Emit(Emit.OpCodes.Ret)
        ' The type must be created before the assembly is saved, and SetEntryPoint makes Main the
        ' saved executable's entry point.
        type.CreateType()
        asm.SetEntryPoint(main)
        asm.Save("MarkingProgram.exe")
        IO.File.Copy(Path.Combine(Path.GetTempPath(), "MarkingProgram.exe"), file, True)
    End Sub

    ''' <summary>
    ''' Private steps are called by name through reflection. Throwing the inner exception lets a
    ''' test see the step's own exception rather than TargetInvocationException.
    ''' </summary>
    Private Shared Sub RunStep(ByVal updater As daldelorUpdateClient, ByVal name As String)
        Try
            GetType(daldelorUpdateClient).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(updater, Nothing)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    Private Sub AddUpdate(ByVal version As String, ByVal active As Boolean)
        ' Execute binds the values in order to @p0 to @p3. The release date lies a day in the
        ' past, and the URL is a file name relative to the update server.
        db.Execute("INSERT INTO istUpdate (update_ProgramVersion, update_ProgramURL, update_ReleaseDate, update_SysActive) VALUES (@p0, @p1, @p2, @p3)", _
                   version, "update.rar", Now.AddDays(-1), active)
    End Sub

    <Fact>
    Public Sub NewerUpdateIsDownloadedExtractedAndTheProgramStarted()
        AddUpdate("1.0.0.10", True)
        Dim updater As daldelorUpdateClient = NewUpdater("1.0.0.9")
        For Each name As String In New String() {"Step_WaitForStop", "Step_ReadConfig", "Step_CheckCurrentVersion", _
                                                  "Step_LookForUpdates", "Step_InstallUpdates", "Step_StartNU"}
            RunStep(updater, name)
        Next

        Assert.Equal("updated" & vbCrLf, File.ReadAllText(Path.Combine(programDir, "update.txt")))
        Assert.False(File.Exists(Path.Combine(programDir, "update.rar")))
        Assert.False(File.Exists(Path.Combine(programDir, "version.txt")))
        ' The program is started as a separate process, so its mark is polled for up to ten
        ' seconds instead of being checked once.
        Dim until As Date = Now.AddSeconds(10)
        Do Until File.Exists(Path.Combine(programDir, "started")) OrElse Now > until
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(File.Exists(Path.Combine(programDir, "started")))
    End Sub

    <Fact>
    Public Sub WithNoNewerActiveUpdateNothingIsDownloaded()
        AddUpdate("1.0.0.9", True)
        AddUpdate("1.0.0.11", False)
        Dim updater As daldelorUpdateClient = NewUpdater("1.0.0.10")
        RunStep(updater, "Step_ReadConfig")
        RunStep(updater, "Step_CheckCurrentVersion")

        Dim ex As Exception = Record.Exception(Sub() RunStep(updater, "Step_LookForUpdates"))
        Assert.Equal("NoUpdateFoundException", ex.GetType.Name)
        ' A request count of zero shows that nothing was fetched from the update server.
        Assert.Equal(0, requests)
        Assert.False(File.Exists(Path.Combine(programDir, "update.txt")))
    End Sub

    ''' <summary>
    ''' Closing the listener stops Serve's chain. The files written into the shared program folder
    ''' are removed so the next test starts clean, and File.Delete does not throw for the ones a
    ''' test never created.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        web.Close()
        For Each name As String In New String() {"bradeno.cfg", "version.txt", "Nagy Utazás 3.exe", "started", "update.txt"}
            File.Delete(Path.Combine(programDir, name))
        Next
    End Sub
End Class
