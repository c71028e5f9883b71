' Keeps a phone number as two separate strings, prefix and number, both set once by the
' constructor and never joined or validated here.
Namespace Avail
Public Class Phone
  Private _PreFix As String = ""
  Private _Number As String = ""

  Public Sub New(ByVal PreFix As String, ByVal Number As String)
    Me._PreFix = PreFix
    Me._Number = Number
  End Sub

  Public ReadOnly Property Prefix() As String
    Get
      Return Me._PreFix
    End Get
  End Property

  Public ReadOnly Property Number() As String
    Get
      Return Me._Number
    End Get
  End Property
End Class
End Namespace
