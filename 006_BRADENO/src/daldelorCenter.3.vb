Partial Public Class daldelorCenter
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

#End Region

End Class
