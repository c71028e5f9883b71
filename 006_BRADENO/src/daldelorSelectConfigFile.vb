Public Class daldelorSelectConfigFile

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Setting DialogResult closes a dialog shown with ShowDialog and reports OK to the caller.
    ''' </summary>
    Private Sub LoadBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadBTN.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Focus goes to the file list on every activation so the keyboard picks a file at once.
    ''' </summary>
    Private Sub daldelorSelectConfigFile_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        FilesCB.Focus()
    End Sub

End Class
