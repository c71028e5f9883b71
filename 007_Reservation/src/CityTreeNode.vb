''' <summary>
''' Tree node that carries a city's ID alongside its display text, as AccomodationTreeNode does
''' for an accommodation.
''' </summary>
Friend Class CityTreeNode
    Inherits System.Windows.Forms.TreeNode
    Private _city_UniId As Integer

    Public ReadOnly Property City_UniId() As Integer
        Get
            Return _city_UniId
        End Get
    End Property

    Public Sub New(ByVal text As String, ByVal city_UniId As Integer)
        MyBase.New(text)
        _city_UniId = city_UniId
    End Sub
End Class
