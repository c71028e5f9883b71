''' <summary>
''' The text box the insurance invoice's search fields are: it keeps the value (DBNull) that stands
''' for an empty box, as the form's layout sets it.
''' </summary>
Public Class NullValueTextBox
    Inherits System.Windows.Forms.TextBox

    Private _setNullValue As Object = DBNull.Value
    Public Property setNullValue() As Object
        Get
            Return _setNullValue
        End Get
        Set(ByVal Value As Object)
            _setNullValue = Value
        End Set
    End Property
End Class
