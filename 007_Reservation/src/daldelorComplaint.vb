''' <summary>
''' "Reklamáció": the complaint register the main menu opens. Nothing else in the program names
''' its data, so the window holds no fields of its own.
''' </summary>
Public Class daldelorComplaint
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()
    End Sub

End Class
