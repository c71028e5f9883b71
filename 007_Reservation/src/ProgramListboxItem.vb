''' <summary>
''' One program in the multiplier's checked list: the list shows the name, the item carries the
''' program's id and the id of its copy of the service (0 when it has none).
''' </summary>
Public Class ProgramListboxItem
    Private _Id As Integer
    Private _Name As String
    Private _ProgServUniId As Integer

    Public Sub New(ByVal Id As Integer, ByVal Name As String, ByVal ProgServUniId As Integer)
        _Id = Id
        _Name = Name
        _ProgServUniId = ProgServUniId
    End Sub

    Public ReadOnly Property Id() As Integer
        Get
            Return _Id
        End Get
    End Property

    Public ReadOnly Property ProgServUniId() As Integer
        Get
            Return _ProgServUniId
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return _Name
    End Function
End Class
