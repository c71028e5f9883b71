Partial Class daldelorPassenger
    Inherits CaltaVik.DataForm

    Friend WithEvents Reservations As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents LoadReservationsBTN As System.Windows.Forms.Button
    Friend WithEvents TransferToClient As System.Windows.Forms.CheckBox
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents PrintMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents Command_PrintView_Link As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Command_Print_Link As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Command_Save_Link As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Command_PrintView As C1.Win.C1Command.C1Command
    Friend WithEvents Command_Print As C1.Win.C1Command.C1Command
    Friend WithEvents Command_Save As C1.Win.C1Command.C1Command
End Class
