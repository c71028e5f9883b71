' Carries a print request: Cancel is a writable public field, while the navigator button is fixed
' at construction and can only be read.
Namespace EventArgs
Public Class PrintEventArg
  Inherits System.EventArgs

  Public Cancel As Boolean
  Private _NavigatorBTN As Enums.NavigatorButtons

  Public ReadOnly Property NavigatorBTN() As Enums.NavigatorButtons
    Get
      Return _NavigatorBTN
    End Get
  End Property


  Public Sub New(ByVal Cancel As Boolean, ByVal NavigatorBTN As Enums.NavigatorButtons)
    Me.Cancel = Cancel
    _NavigatorBTN = NavigatorBTN
  End Sub
End Class
End Namespace
