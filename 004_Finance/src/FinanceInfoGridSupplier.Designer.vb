Partial Class FinanceInfoGridSupplier
    Inherits FinanceInfoGrid

    'A Dispose az összetevő-lista tisztítására szolgál.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'A Windows Form Designer-hez szükséges
    Private components As System.ComponentModel.IContainer

    'A Windows Form Designer-hez szükséges
    'Ezt a metódust bárkivel módosítani lehet. A kód szerkesztése nem javasolt.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        CType(Me.FinanceInfoDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintButton
        '
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Visible = False
        '
        'DataGrid1
        '
        Me.DataGrid1.Name = "DataGrid1"
        '
        'FinanceInfoGridSupplier
        '
        Me.Name = "FinanceInfoGridSupplier"
        CType(Me.FinanceInfoDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
