' Data-entry form for client type records, driven by events that its base form class raises.
' Initialization binds the form to ClientTypeDA by the clienttype_Name column. State changes move
' focus to the name box, Save refuses an empty name, and Delete asks for confirmation before going
' ahead.
Imports CaltaVik

Partial Public Class daldelorClientType

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub daldelorClientType__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        SetParentDataSource(ClientTypeDA, "clienttype_Name", "")
    End Sub

    Private Sub daldelorClientType__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        If e.FormState = Enums.FormStates.Update Or e.FormState = Enums.FormStates.Insert Or e.FormState = Enums.FormStates.Search Then
            Me.c_clienttype_Name.Focus()
        End If
        If e.FormState = Enums.FormStates.On_View_Update Then
            Me.ErrorProvider.SetError(Me.c_clienttype_Name, "")
        End If
    End Sub

    Private Sub daldelorClientType__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' An empty name cancels the save and flags the box. The flag is cleared here on a later
        ' valid save, or once a non-empty value passes validation.
        If c_clienttype_Name.Text.Length = 0 Then
            Me.ErrorProvider.SetError(Me.c_clienttype_Name, Globals.GetMessage(29))
            e.Cancel = True
        Else
            Me.ErrorProvider.SetError(c_clienttype_Name, "")
        End If
    End Sub

    Private Sub daldelorClientType__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        Dim sResponse As Short
        ' 4 + 256 + 32 combines Yes/No buttons, the second button (No) as default, and a question
        ' icon. Answering No cancels the delete and keeps the record.
        sResponse = MsgBox(Globals.GetMessage(4), 4 + 256 + 32, "Törlés")
        If sResponse = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub c_clienttype_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_clienttype_Name.Validated
        If Me.c_clienttype_Name.Text.Length > 0 Then
            Me.ErrorProvider.SetError(Me.c_clienttype_Name, "")
        End If
    End Sub
End Class
