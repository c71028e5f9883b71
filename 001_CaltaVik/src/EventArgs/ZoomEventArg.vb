' Holds one zoom factor; the property returns it as Object, so callers must cast it back to
' ZoomFactors.
Namespace EventArgs
Public Class ZoomEventArg
  Inherits System.EventArgs

  Private _ZoomFactor As Enums.ZoomFactors

  Public ReadOnly Property ZoomFactor() As Object
    Get
      Return _ZoomFactor
    End Get
  End Property

  Public Sub New(ByVal ZoomFactor As Enums.ZoomFactors)
    _ZoomFactor = ZoomFactor
  End Sub

End Class
End Namespace
