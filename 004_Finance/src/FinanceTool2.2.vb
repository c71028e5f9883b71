' Declares the form's WithEvents controls and data view; with Option Strict Off, late-bound calls
' and implicit narrowing conversions compile in this file.
Option Strict Off
Option Explicit On

Imports CaltaVik

Partial Public Class FinanceTool2
    Inherits DataForm

#Region " Windows Form Designer generated code "
    Protected WithEvents ClientLabel As System.Windows.Forms.Label
    Protected WithEvents InvoicePercent As System.Windows.Forms.NumericUpDown
    Protected WithEvents Invoiceable As C1.Win.C1Input.C1TextBox
    Protected WithEvents Currency_Invoiceable As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Protected Friend, unlike the Protected fields around it, also lets any code in the same
    ''' assembly reach this label.
    ''' </summary>
    Protected Friend WithEvents Label_PriceSum As System.Windows.Forms.Label
    Protected WithEvents Label_Invoiceable As System.Windows.Forms.Label
    Protected Friend WithEvents InvoiceTypeView As System.Data.DataView

#End Region

End Class
