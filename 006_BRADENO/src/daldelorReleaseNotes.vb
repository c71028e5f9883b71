Public Class daldelorReleaseNotes
    Public Const filename As String = "release_notes.rtf"
    Dim user_techid As Integer

    ''' <summary>
    ''' The user id is kept only to stamp that user's release-notes read time.
    ''' </summary>
    Sub New(ByVal _user_techid As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        Call InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        user_techid = _user_techid
    End Sub

    Private Sub daldelorReleaseNotes__InitializeDataForm() Handles Me._InitializeDataForm
        SetNaviButtons(False, False, False, False, False, False, True)
    End Sub

    ''' <summary>
    ''' The file name is relative, so it is resolved against the current working directory.
    ''' Mono raises no Invalidated when the window shows, so it loads when it is shown too.
    ''' </summary>
    Private Sub daldelorReleaseNotes_Invalidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Invalidated, Me.Shown
        Try
            RichTextBox1.LoadFile(filename)
            ' The timestamp is written only after the file loaded, because LoadFile throws
            ' first.
            CaltaVik.Globals.ExecuteNonQurey("UPDATE istUser SET user_RelnotesTimestamp=GETDATE() WHERE user_SysActive=1 AND user_TechId=" & user_techid.ToString, Nothing, False)
        Catch ex As System.IO.IOException
            MsgBox("A fájlt nem lehet megnyitni: release_notes.rtf", MsgBoxStyle.Exclamation, "I/O hiba")
            Me.Close()
        End Try
    End Sub

End Class
