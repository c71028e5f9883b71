''' <summary>
''' Grid column types with check boxes.
''' </summary>
Public Class DataGridCheckBoxChangeEvent

    Public Class MyDataGridBoolColumn
        Inherits System.Windows.Forms.DataGridBoolColumn
    End Class

End Class
