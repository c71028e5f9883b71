Partial Class daldelorInsuranceInvoice
    Inherits CaltaVik.DataForm

    Friend WithEvents ImportClient_Menu As C1.Win.C1Command.C1Command
    Friend WithEvents ClientDelete_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ClientDelete_Menu As C1.Win.C1Command.C1Command
    Friend WithEvents ImportButton As System.Windows.Forms.Button
    Friend WithEvents ClientMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents c_FoglalasSzam As NullValueTextBox
    Friend WithEvents c_PoziSzam As NullValueTextBox
End Class
