''' <summary>
''' Start-up window: shows the program version and the step that Main and daldelorMain_Load are
''' working on, until the main window is shown.
''' </summary>
Public Class Splash

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Sub SetVersion(ByVal version As String)
        VersionLBL.Text = "v" & version
        VersionLBL.Refresh()
    End Sub

    Public Sub SetText(ByVal text As String)
        StepLBL.Text = text
        StepLBL.Refresh()
    End Sub

End Class
