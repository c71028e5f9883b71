''' <summary>
''' Edits media records through the inherited data-form base: when the base initializes the form it
''' sets the navigation buttons and binds MediaDA on media_Name, entering insert or update mode
''' moves focus to the name field, and each delete needs a confirmation.
''' </summary>
Public Class daldelorMedia

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub daldelorMedia__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        SetParentDataSource(MediaDA, "media_Name", "")
    End Sub

    Private Sub daldelorMedia__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case FormState
            Case CaltaVik.Enums.FormStates.Insert, CaltaVik.Enums.FormStates.Update
                c_media_Name.Focus()
        End Select
    End Sub

    Private Sub daldelorMedia__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' DefaultButton2 makes No the preselected answer, so pressing Enter cancels the delete
        ' through e.Cancel.
        If MsgBox(CaltaVik.Globals.GetMessage(11), MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Törlés") = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub


End Class
