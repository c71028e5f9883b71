''' <summary>
''' A street address split into the street name (Address) and the kind of public place
''' (AddressType, e.g. utca, út, tér). The house number after the kind is not kept.
''' </summary>
Public Class Address

    Private Shared ReadOnly Kinds() As String = {"utca", "u.", "út", "útja", "tér", "tere", "körút", "krt.", "körtér", "sétány", _
        "sor", "köz", "fasor", "rakpart", "dűlő", "lépcső", "park", "liget", "lakótelep", "ltp.", "telep", "sugárút", "udvar", _
        "kert", "határút", "part", "tanya", "major", "puszta", "street", "road", "avenue"}

    Private _Address As String = ""
    Private _AddressType As String = ""

    Public Sub New(ByVal Text As String)
        If IsNothing(Text) Then Text = ""
        Dim Words() As String = Text.Trim.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        For i As Integer = Words.Length - 1 To 1 Step -1
            If Array.IndexOf(Kinds, Words(i).ToLower.TrimEnd(","c)) >= 0 Then
                _Address = String.Join(" ", Words, 0, i)
                _AddressType = Words(i).TrimEnd(","c)
                Exit Sub
            End If
        Next
        _Address = Text.Trim
    End Sub

    Public ReadOnly Property Address() As String
        Get
            Return _Address
        End Get
    End Property

    Public ReadOnly Property AddressType() As String
        Get
            Return _AddressType
        End Get
    End Property

End Class
