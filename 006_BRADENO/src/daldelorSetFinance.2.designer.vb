Imports System.Data.SqlClient

Partial Public Class daldelorSetFinance
    Inherits CaltaVik.DataForm

End Class
