Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports C1.Win.C1Command
Imports System.Math

Partial Public Class daldelorProgram
    Inherits CaltaVik.DataForm

#Region " Windows AccomFORMER Generated Code "
#End Region


End Class
