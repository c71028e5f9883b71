''' <summary>
''' The ErrorProvider of DataForm. Mono workaround: Mono's ErrorProvider puts its error icon window
''' into the control's parent, and a TabControl refuses it ("Cannot add ErrorWindow to TabControl"),
''' so settings on a TabPage are ignored here; every other control goes to the framework's provider.
''' </summary>
Public Class DataFormErrorProvider
    Inherits ErrorProvider

    Public Shadows Sub SetError(ByVal control As Control, ByVal value As String)
        If TypeOf control Is TabPage Then Return
        MyBase.SetError(control, value)
    End Sub

    Public Shadows Sub SetIconAlignment(ByVal control As Control, ByVal value As ErrorIconAlignment)
        If TypeOf control Is TabPage Then Return
        MyBase.SetIconAlignment(control, value)
    End Sub

    Public Shadows Sub SetIconPadding(ByVal control As Control, ByVal padding As Integer)
        If TypeOf control Is TabPage Then Return
        MyBase.SetIconPadding(control, padding)
    End Sub

End Class
