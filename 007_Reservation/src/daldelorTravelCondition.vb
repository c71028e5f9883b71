''' <summary>
''' Form for travel condition records: when its data form is initialized it sets the navigation
''' buttons and binds TravelConditionDA with the travcond_Name column, it focuses the name box on
''' entering new-entry or edit state, and it asks a Yes/No question before a delete.
''' </summary>
Public Class daldelorTravelCondition

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub daldelorTravelCondition__InitializeDataForm() Handles Me._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        SetParentDataSource(TravelConditionDA, "travcond_Name", "")
    End Sub

    Private Sub daldelorTravelCondition__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        ' Only NewEntry and Edit move focus; other states leave focus where it is.
        Select Case FormState
            Case CaltaVik.Enums.FormStates.NewEntry, CaltaVik.Enums.FormStates.Edit
                c_travcond_Name.Focus()
        End Select
    End Sub

    Private Sub daldelorTravelCondition__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        ' DefaultButton2 makes No the preselected answer. Answering No sets e.Cancel, and Yes
        ' leaves it unchanged.
        If MsgBox(CaltaVik.Globals.GetMessage(262), CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, MsgBoxStyle), "Törlés") = MsgBoxResult.No Then e.Cancel = True
    End Sub

End Class
