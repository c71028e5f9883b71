' Application exception whose only constructor sets just the message. The original exception, user
' message, email and form fields stay Nothing unless a derived class fills them, and every
' property returns them typed as Object.
Namespace Exceptions
Public Class CaltaVikException
    Inherits System.ApplicationException
    Protected _myex As Exception
    Protected _usermsg As String
    Protected _email As String
    Protected _form As String

    Public ReadOnly Property OrigEx() As Object
        Get
            Return _myex
        End Get
    End Property
    Public ReadOnly Property UserMessage() As Object
        Get
            Return _usermsg
        End Get
    End Property
    Public ReadOnly Property Email() As Object
        Get
            Return _email
        End Get
    End Property
    Public ReadOnly Property AffectedForm() As Object
        Get
            Return _form
        End Get
    End Property

    Sub New(ByVal msg As String)
        MyBase.New(msg)
    End Sub
End Class
End Namespace
