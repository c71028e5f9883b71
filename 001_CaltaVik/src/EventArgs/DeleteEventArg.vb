' Carries a cancel flag and confirmation text for a delete-style operation; Operation stays Delete
' unless the three-argument constructor supplies another type.
Namespace EventArgs
Public Class DeleteEventArg
  Inherits System.EventArgs

    ''' <summary>
    ''' These are public fields, so any receiver can change them after construction.
    ''' </summary>
    Public Cancel As Boolean
    Public ConfirmMessage As String
    Public Operation As Enums.OperationTypes = Enums.OperationTypes.Delete

    Public Sub New(ByVal Cancel As Boolean, ByVal ConfirmMessage As String)
        Me.Cancel = Cancel
        Me.ConfirmMessage = ConfirmMessage
    End Sub

    Public Sub New(ByVal Cancel As Boolean, ByVal ConfirmMessage As String, ByVal Operation As Enums.OperationTypes)
        Me.Cancel = Cancel
        Me.ConfirmMessage = ConfirmMessage
        Me.Operation = Operation
    End Sub

End Class
End Namespace
