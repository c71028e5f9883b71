' Answers the base data form's initialize, state-change, delete and save events for a profile type
' form. Initialization sets the navigation buttons and passes ProfileTypeDA and the
' profiletype_name column to SetParentDataSource. Save and delete can each be stopped by setting
' Cancel on the event argument.
Imports CaltaVik
Imports CaltaVik.Enums
Imports CaltaVik.Globals
Imports CaltaVik.DBUtilities
Imports CaltaVik.EventArgs
Imports Insurance.NewTypes
Public Class daldelorProfileType

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub daldelorProfileType__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        SetParentDataSource(Me.ProfileTypeDA, "profiletype_name", "")
    End Sub

    Private Sub daldelorProfileType__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case FormState
            Case CaltaVik.Enums.FormStates.NewMode, CaltaVik.Enums.FormStates.EditMode
                ' Entering new or edit mode focuses the name box, the only field that save checks.
                Me.c_profiletype_name.Focus()
        End Select
    End Sub

    Private Sub daldelorProfileType__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' DefaultButton2 makes No the default, so pressing Enter keeps the record.
        If MsgBox(GetMessage(12), MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Törlés") = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub
    Private Sub daldelorProfileType__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' Only exactly empty text fails; a name made of spaces is saved.
        If Me.c_profiletype_name.Text = "" Then
            ErrorProvider.SetError(Me.c_profiletype_name, GetMessage(13))
            e.Cancel = True
        Else
            ErrorProvider.SetError(Me.c_profiletype_name, "")
        End If

    End Sub

    Private Sub c_profiletype_name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_profiletype_name.Validated
        ' Clears the error mark as soon as the box is left with text, without waiting for the next
        ' save.
        If Me.c_profiletype_name.Text <> "" Then ErrorProvider.SetError(Me.c_profiletype_name, "")
    End Sub
End Class
