Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class daldelorSetFinance
    Inherits CaltaVik.DataForm

End Class
