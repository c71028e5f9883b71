Imports C1.Win.C1Input
Imports Base.Service.DBConvert
Imports Base.Service.DBHelper
Imports C1.Win.C1List

Partial Public Class daldelorCashReceipt
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

#End Region

End Class
