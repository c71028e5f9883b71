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

    ''' <summary>After a new login the closed splash gets the steps of the new main window: they are dropped.</summary>
    Public Sub SetText(ByVal text As String)
        If Me.IsDisposed Then Return
        StepLBL.Text = text
        StepLBL.Refresh()
    End Sub

End Class
