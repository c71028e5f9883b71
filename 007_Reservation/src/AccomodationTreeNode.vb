''' <summary>
''' A tree node that carries an integer accommodation id with its display text. Two nodes are equal,
''' and hash alike, exactly when their ids match, so text and children are ignored.
''' </summary>
Friend Class AccomodationTreeNode
    Inherits System.Windows.Forms.TreeNode
    Private _accom_UniId As Integer

    Public ReadOnly Property Accom_UniId() As Integer
        Get
            Return _accom_UniId

        End Get
    End Property

    Public Sub New(ByVal text As String, ByVal accom_UniId As Integer)
        MyBase.New(text)
        _accom_UniId = accom_UniId
    End Sub

    Public Sub New(ByVal text As String, ByVal accom_UniId As Integer, ByVal children As Reservation.AccomodationTreeNode())
        MyBase.New(text, children)
        _accom_UniId = accom_UniId
    End Sub

    ''' <summary>
    ''' Nothing, or any object that is not an AccomodationTreeNode, gives False, so a plain TreeNode
    ''' with the same text never matches.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        If obj Is Nothing Then
            Return False
        End If

        Dim c2 As Reservation.AccomodationTreeNode = TryCast(obj, _
                Reservation.AccomodationTreeNode)
        If c2 Is Nothing Then
            Return False
        End If

        If c2._accom_UniId = _accom_UniId Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Hashes only the id, matching Equals.
    ''' </summary>
    Public Overrides Function GetHashCode() As Integer
        Return _accom_UniId.GetHashCode()
    End Function
End Class
