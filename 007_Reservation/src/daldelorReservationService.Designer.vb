Partial Class daldelorReservationService
    Inherits CaltaVik.DataForm

    Friend WithEvents Supplier_Menu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents InsertSupplier_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents DeleteSupplier_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InsertSupplier_Command As C1.Win.C1Command.C1Command
    Friend WithEvents DeleteSupplier_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Accomodation_Menu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents InsertAccomodation_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents InsertAccomodation_Command As C1.Win.C1Command.C1Command
    Friend WithEvents DeleteAccomodation_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents DeleteAccomodation_Command As C1.Win.C1Command.C1Command
    Friend WithEvents RealizeServiceView As System.Data.DataView
    Friend WithEvents n_resdet_DiscountPercent As System.Windows.Forms.NumericUpDown
    Friend WithEvents resdet_DiscountPercentBit As System.Windows.Forms.CheckBox
    Friend WithEvents n_resdet_BrokeragePercent As System.Windows.Forms.NumericUpDown
    Friend WithEvents resdet_BrokeragePercentBit As System.Windows.Forms.CheckBox
    Friend WithEvents n_resdet_SupplyPrice As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents resdet_Invoiceable As System.Windows.Forms.CheckBox
    Friend WithEvents resdet_Insured As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents n_resdet_accomroomtype_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents c_resdet_ForeignName As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents n_resdet_supplycurr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents ResCurrView As System.Data.DataView
    Friend WithEvents currinfo As System.Windows.Forms.ComboBox
    Friend WithEvents n_resdet_Name As System.Windows.Forms.ComboBox
    Friend WithEvents ResDetView As System.Data.DataView
    Friend WithEvents ClearBTN As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents resdet_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents resdet_DateTo As C1.Win.C1Input.C1DateEdit
End Class
