Imports System.IO

''' <summary>
''' Tells the user that istUpdate holds a newer program version. InitiateUpdate hands the update
''' over to the updater program (UpdateClient.exe beside this program), which downloads and
''' unpacks the new version once this program has stopped, and then starts it again.
''' </summary>
Public Class daldelorUpdateAlert

    Public Const UpdaterProgram As String = "UpdateClient.exe"
    Public Const VersionFile As String = "version.txt"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Writes the running version into version.txt in the program folder, where the updater reads
    ''' it as the current version, and starts the updater from the same folder, through Shell as the
    ''' updater starts this program. The caller then
    ''' ends the program.
    ''' </summary>
    Public Shared Sub InitiateUpdate()
        Dim dir As String = System.AppDomain.CurrentDomain.BaseDirectory
        File.WriteAllText(Path.Combine(dir, VersionFile), CaltaVik.Globals.Version.ToString & Environment.NewLine)
        Shell(Path.Combine(dir, UpdaterProgram), AppWinStyle.NormalFocus)
    End Sub

    Private Sub UpdateBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateBTN.Click
        InitiateUpdate()
        Application.Exit()
    End Sub

    Private Sub LaterBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaterBTN.Click
        Me.Close()
    End Sub

End Class
