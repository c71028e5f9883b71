' Form for discount types, bound through DiscountTypeDA on disctype_Name, that focuses the name
' field when editing starts and asks for confirmation before deleting.
Imports CaltaVik
Imports CaltaVik.EventArgs

Public Class daldelorDiscountType
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub daldelorDiscountType__InitializeDataForm() Handles MyBase._InitializeDataForm
        Me.SetNaviButtons(True, True, True, True, False, False, True)
        Me.SetParentDataSource(DiscountTypeDA, "disctype_Name", "")
    End Sub

    Private Sub daldelorDiscountType__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case Me.FormState
            ' Focus moves to the name box only when entering Insert or Update; other states leave
            ' focus as it is.
            Case Enums.FormStates.Insert, Enums.FormStates.Update
                c_disctype_name.Focus()
        End Select
    End Sub

    Private Sub daldelorDiscountType__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' DefaultButton2 makes No the default answer, so pressing Enter sets e.Cancel on the
        ' delete.
        If (MsgBox(Globals.GetMessage(10), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Törlés") = MsgBoxResult.No) Then
            e.Cancel = True
        End If
    End Sub
End Class
