Imports System.IO
Imports System.Reflection
Imports System.Data.SqlClient

Namespace Global.Finance.Tests

    ''' <summary>
    ''' The main program as Sub Main starts it (bradeno.cfg pointing at the stand-in, ReadConfig, the seeded
    ''' user's login, the main window), so the finance screens find the office, user, centre and finance
    ''' year on their MdiParent as they do in use.
    ''' </summary>
    Public Class FinanceProgram
        Implements IDisposable

        Public ReadOnly Sql As New SqlStandIn()
        Public ReadOnly Main As BRADENO.daldelorMain

        ''' <summary>The error reports and messages that the program showed, each answered as the user would go on.</summary>
        Public ReadOnly Shown As New List(Of String)
        Private ReadOnly Watch As New Timer

        Public Sub New()
            Watch.Interval = 200
            AddHandler Watch.Tick, AddressOf Answer
            Watch.Start()
            Dim Folder As String = Path.Combine(Path.GetTempPath(), "finance-" & Guid.NewGuid.ToString("N"))
            Directory.CreateDirectory(Folder)
            Dim konfig As New CaltaVik.BradeNoConfig(New CaltaVik.BradeNoConfigDS)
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
            Directory.SetCurrentDirectory(Folder)
            CaltaVik.Globals.Version = GetType(BRADENO.daldelorMain).Assembly.GetName.Version
            CaltaVik.Globals.RunTime = True
            Shared_("ReadConfig", New BRADENO.Splash)
            BRADENO.daldelorMain.konfig.autologin_Login = "admin"
            BRADENO.daldelorMain.konfig.autologin_Password = "admin"
            Shared_("DoLogin", Nothing, Nothing)
            Main = New BRADENO.daldelorMain
            Main.spl = New BRADENO.Splash
            Main.Show()
            Application.DoEvents()
            ' The release notes that the program shows at its start are closed, as the user does.
            For Each f As Form In Main.MdiChildren
                If f.GetType.Name = "daldelorReleaseNotes" Then f.Close()
            Next
            Application.DoEvents()
        End Sub

        Private Sub Answer(ByVal sender As Object, ByVal e As System.EventArgs)
            For Each f As Form In Application.OpenForms
                If f.Visible AndAlso f.Modal Then
                    Dim Text As String = f.Text
                    For Each c As Control In f.Controls.Find("DetailTB", True)
                        Text &= ": " & c.Text
                    Next
                    For Each fi As FieldInfo In f.GetType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                        If fi.FieldType Is GetType(String) Then Text &= " " & CStr(fi.GetValue(f))
                    Next
                    Shown.Add(f.GetType.Name & " " & Text)
                    Console.WriteLine(f.GetType.Name & " " & Text)
                    If f.GetType.Name = "ErrorForm" Then
                        CType(f.Controls.Find("OkButton", True)(0), Button).PerformClick()
                    Else
                        f.DialogResult = DialogResult.Yes
                    End If
                    Exit For
                End If
            Next
        End Sub

        Private Shared Sub Shared_(ByVal name As String, ByVal ParamArray args() As Object)
            GetType(BRADENO.daldelorMain).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, args)
        End Sub

        ''' <summary>Opens a screen as the menu handlers do.</summary>
        Public Function Open(Of T As CaltaVik.DataForm)(ByVal Screen As T) As T
            Main.FormBirth(Screen, Nothing)
            Application.DoEvents()
            Return Screen
        End Function

        ''' <summary>The open screen of type T, as the last action opened it.</summary>
        Public Function Child(Of T As Form)() As T
            For Each f As Form In Main.MdiChildren
                If TypeOf f Is T Then Return CType(f, T)
            Next
            Return Nothing
        End Function

        Public Shared Sub Press(ByVal Screen As CaltaVik.DataForm, ByVal Button As NavigatorButtons)
            If Button = NavigatorButtons.SaveBTN Then Screen.ValidateChildren(ValidationConstraints.None)
            Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, Button))
            Application.DoEvents()
        End Sub

        ''' <summary>A Friend member of a screen (a control, a view), as its own code reaches it.</summary>
        Public Shared Function Member(ByVal Screen As Object, ByVal Name As String) As Object
            Return Screen.GetType.GetProperty(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Screen, Nothing)
        End Function

        Public Function Scalar(ByVal Query As String) As Object
            Using c As New SqlConnection(Sql.ConnectionString), cmd As New SqlCommand(Query, c)
                c.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each f As Form In Main.MdiChildren
                If TypeOf f Is CaltaVik.DataForm Then CType(f, CaltaVik.DataForm).NoConfirmOnClose = True
                f.Close()
            Next
            Main.Dispose()
            Watch.Stop()
            Sql.Dispose()
        End Sub
    End Class

End Namespace
