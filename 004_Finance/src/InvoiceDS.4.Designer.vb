Partial Public Class InvoiceDS
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub istUserRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserRowChangeEvent)
    
    Public Delegate Sub istVATRowChangeEventHandler(ByVal sender As Object, ByVal e As istVATRowChangeEvent)
    
End Class
