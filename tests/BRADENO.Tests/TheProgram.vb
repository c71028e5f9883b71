Imports System.IO
Imports System.Reflection
Imports System.Data.SqlClient
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program as Shared Sub Main starts it: bradeno.cfg in the working folder (written by BradeNoConfig,
' pointing at the SQL Server stand-in), ReadConfig, the login of the seeded user and the main window.
Namespace Global.BRADENO.Tests

Public Class TheProgram
    Implements IDisposable

    Public ReadOnly Sql As New SqlStandIn()
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "bradeno-" & Guid.NewGuid.ToString("N"))
    Public ReadOnly Main As daldelorMain

    ''' <summary>The error reports that the program showed (Globals.Log's dialog), answered with "continue".</summary>
    Public Shared ReadOnly Errors As New List(Of String)
    Protected ReadOnly ErrorWatch As New Timer

    Public Sub New()
        ErrorWatch.Interval = 200
        AddHandler ErrorWatch.Tick, AddressOf AnswerErrorReports
        ErrorWatch.Start()
        Directory.CreateDirectory(Folder)
        Dim konfig As New BradeNoConfig(New BradeNoConfigDS)
        konfig.SQLHostname = "127.0.0.1"
        konfig.SQLPort = Sql.Port
        konfig.SQLDatabase = "BRADENO"
        konfig.SQLLogin = "sa"
        konfig.SQLPassword = "sa"
        konfig.SQLPacketSize = 4096
        konfig.SQLTimeOut = 5
        konfig.SQLEncryption = False
        konfig.Internet_Time = False
        konfig.OfficeID = 1
        File.WriteAllText(Path.Combine(Folder, "bradeno.cfg"), konfig.ToString())
        ' The release notes that ship beside the program, shown at the first start.
        File.WriteAllText(Path.Combine(Folder, "release_notes.rtf"), "{\rtf1 QuaveVo 3}")
        Directory.SetCurrentDirectory(Folder)

        CaltaVik.Globals.Version = GetType(daldelorMain).Assembly.GetName.Version
        Shared_("ReadConfig", New Splash)
        CaltaVik.Globals.RunTime = True
        daldelorMain.konfig.autologin_Login = "admin"
        daldelorMain.konfig.autologin_Password = "admin"
        Shared_("DoLogin", Nothing, Nothing)

        Main = New daldelorMain
        Main.spl = New Splash
        Main.Show()
        Application.DoEvents()
    End Sub

    Private Shared Sub AnswerErrorReports(ByVal sender As Object, ByVal e As System.EventArgs)
        For Each f As Form In Application.OpenForms
            If f.GetType.Name = "ErrorForm" AndAlso f.Visible Then
                Dim detail As Control() = f.Controls.Find("DetailTB", True)
                Dim report As String = f.Text & ": " & IIf(detail.Length > 0, detail(0).Text, "")
                Errors.Add(report)
                Console.WriteLine(report)
                CType(f.Controls.Find("OkButton", True)(0), Button).PerformClick()
                Exit For
            End If
        Next
    End Sub

    Public Shared Function Shared_(ByVal name As String, ByVal ParamArray args() As Object) As Object
        Try
            Return GetType(daldelorMain).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>Clicks a menu command of the main window: its Click handler runs with the command as sender.</summary>
    Public Sub Click(ByVal command As String)
        Dim cmd As Object = GetType(daldelorMain).GetProperty(command, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(Main, Nothing)
        Try
            GetType(daldelorMain).GetMethod(command & "_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main, New Object() {cmd, Nothing})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
        Application.DoEvents()
    End Sub

    ''' <summary>The MDI child of type T that the last click opened.</summary>
    Public Function Child(Of T As Form)() As T
        For Each f As Form In Main.MdiChildren
            If TypeOf f Is T Then Return CType(f, T)
        Next
        Return Nothing
    End Function

    Public Sub CloseChildren()
        For Each f As Form In Main.MdiChildren
            If TypeOf f Is DataForm Then CType(f, DataForm).NoConfirmOnClose = True
            f.Close()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub

    Public Shared Sub Press(ByVal form As DataForm, ByVal button As NavigatorButtons)
        Dim type As NavigatorEventTypes = NavigatorEventTypes.Edit
        If button = NavigatorButtons.TopBTN Or button = NavigatorButtons.UpBTN Or button = NavigatorButtons.DownBTN Or button = NavigatorButtons.BottomBTN Then type = NavigatorEventTypes.Move
        If button = NavigatorButtons.SearchBTN Or button = NavigatorButtons.SeekBTN Then type = NavigatorEventTypes.Search
        ' What the user typed reaches the record when the field is left, as a click on the toolbar does.
        If button = NavigatorButtons.SaveBTN Then form.ValidateChildren(ValidationConstraints.None)
        form.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(type, button))
        Application.DoEvents()
    End Sub

    ''' <summary>Brings up the tab page that holds the control, as the user does before using it.</summary>
    Public Shared Sub ShowTab(ByVal c As Control)
        Dim p As Control = c.Parent
        Do Until p Is Nothing
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
            p = p.Parent
        Loop
        Application.DoEvents()
    End Sub

    ''' <summary>Acts on the next window of type T (a dialog or message box) from inside its modal loop.</summary>
    Public Shared Sub WhenShown(ByVal typeName As String, ByVal act As Action(Of Form))
        Dim t As New Timer
        t.Interval = 100
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType.Name = typeName AndAlso f.Visible Then
                                       t.Stop()
                                       act(f)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Answers the next message box with OK/Yes.</summary>
    Public Shared Sub Confirm()
        WhenShown("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.OK)
    End Sub

    Public Function Scalar(ByVal query As String, ByVal ParamArray values() As Object) As Object
        Using c As New SqlConnection(Sql.ConnectionString), cmd As New SqlCommand(query, c)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            c.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ErrorWatch.Stop()
        CloseChildren()
        Main.Dispose()
        Sql.Dispose()
    End Sub
End Class

<CollectionDefinition("program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of TheProgram)
End Class

End Namespace
