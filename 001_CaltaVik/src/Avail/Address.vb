' Holds one postal address plus a contact as immutable values: the constructor sets all five
' fields once, and each property only reads them back.
Namespace Avail
Public Class Address

   ''' <summary>
   ''' The "" and 0 initialisers are always overwritten by the constructor, so a Nothing argument
   ''' stays Nothing rather than becoming an empty string.
   ''' </summary>
   Private _PostCode As String = ""
   Private _City As String = ""
   Private _Address As String = ""
   Private _Country As Integer = 0
   Private _Contact As String = ""

   Public Sub New(ByVal PostCode As String, ByVal City As String, ByVal Address As String, ByVal Country As Integer, ByVal Contact As String)
      Me._PostCode = PostCode
      Me._City = City
      Me._Address = Address
      Me._Country = Country
      Me._Contact = Contact
   End Sub

   Public ReadOnly Property PostCode As String
      Get
         Return Me._PostCode
      End Get
   End Property

    Public ReadOnly Property City As String
        Get
            Return Me._City
        End Get
    End Property

   Public ReadOnly Property Address As String
      Get
         Return Me._Address
      End Get
    End Property

   Public ReadOnly Property Country As Integer
      Get
         Return Me._Country
      End Get
    End Property

   Public ReadOnly Property Contact As String
      Get
         Return Me._Contact
      End Get
    End Property
End Class
End Namespace
