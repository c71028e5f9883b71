' Wraps a single address string that is fixed at construction and exposed read-only; nothing here
' checks its format.
Namespace Avail
Public Class Internet

   Private _Address As String = ""

   Public Sub New (ByVal Address As String)
      MyBase.New
      _Address = Address
    End Sub

   Public ReadOnly Property Address As String
      Get
         Return _Address
      End Get
   End Property
End Class
End Namespace
