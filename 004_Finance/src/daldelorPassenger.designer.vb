Imports C1.Win.C1Input
Imports C1.Win.C1Command
Imports CaltaVik
Imports System.Data.SqlClient
Imports Base

Partial Public Class daldelorPassenger
    Inherits CaltaVik.DataForm

    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PassengerDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents AddNewProfileBTN As System.Windows.Forms.Button
    Friend WithEvents DeleteProfileBTN As System.Windows.Forms.Button
    Friend WithEvents ModifyProfileBTN As System.Windows.Forms.Button
    Friend WithEvents SaveProfileBTN As System.Windows.Forms.Button
    Friend WithEvents CancelProfileBTN As System.Windows.Forms.Button
    Friend WithEvents ProfilePNL As System.Windows.Forms.Panel
    Friend WithEvents ProfileDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ProfileView As System.Data.DataView
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents prof_profiletype_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents C1DateEdit4 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents C1DateEdit5 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents C1DateEdit6 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents C1DateEdit7 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pass_User_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents pass_Office_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents c_pass_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents c_pass_LastName As System.Windows.Forms.TextBox
    Friend WithEvents c_pass_Name As System.Windows.Forms.TextBox
    Friend WithEvents PassengerAvailGrid As CaltaVik.AvailGrid
    Friend WithEvents CustomerBTN As System.Windows.Forms.Button
    Friend WithEvents PassengerDS As Finance.PassengerDS
    Friend WithEvents pass_CertExpDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents pass_CertFillOutDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents n_pass_Media As System.Windows.Forms.ComboBox
    Friend WithEvents pass_DateOfBirth As C1.Win.C1Input.C1DateEdit
    Friend WithEvents c_client_Name As System.Windows.Forms.TextBox
    Friend WithEvents PartnerMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents Insert_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Insert_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Delete_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Delete_Command As C1.Win.C1Command.C1Command
    Friend WithEvents _CommandHolder As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pass_Child As System.Windows.Forms.CheckBox
    Friend WithEvents n_pass_Prefix_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents n_pass_Mister_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
End Class
