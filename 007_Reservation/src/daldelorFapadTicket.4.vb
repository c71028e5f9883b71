Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

End Class
