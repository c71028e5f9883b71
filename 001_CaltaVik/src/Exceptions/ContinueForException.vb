' Parameterless exception with no message or data, told apart only by its type.
Namespace Exceptions
Public Class ContinueForException
  Inherits System.ApplicationException

  Public Sub New()
    MyBase.New()
  End Sub

End Class

End Namespace
