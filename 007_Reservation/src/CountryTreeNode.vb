''' <summary>
''' Tree node that carries a country's ID alongside its display text, as AccomodationTreeNode does
''' for an accommodation.
''' </summary>
Friend Class CountryTreeNode
    Inherits System.Windows.Forms.TreeNode
    Private _country_UniId As Integer

    Public ReadOnly Property Country_UniId() As Integer
        Get
            Return _country_UniId
        End Get
    End Property

    Public Sub New(ByVal text As String, ByVal country_UniId As Integer)
        MyBase.New(text)
        _country_UniId = country_UniId
    End Sub
End Class
