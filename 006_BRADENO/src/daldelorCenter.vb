' Declares the controls, dialogs, menus and data-access components of a partial form class that
' inherits CaltaVik.DataForm. The file contains no logic. Every field starts as Nothing until
' something assigns it. Because each control is Friend WithEvents, Visual Basic rewires any
' Handles clause in the class to whichever instance is currently stored in the field. The data
' side is two SqlDataAdapter fields, numbered SqlCommand fields, three DataView fields and the
' private BankaccCM currency manager.
Imports System.Data.SqlClient
Partial Public Class daldelorCenter
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' LogoContextMenu is the classic WinForms ContextMenu, and its items are MenuItem objects such
    ''' as LogoUploadMenu and LogoDeleteMenu. It is a separate object from the C1 LogoMenu declared
    ''' further down, so changing one logo menu leaves the other untouched.
    ''' </summary>
    Friend WithEvents LogoContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LogoUploadMenu As System.Windows.Forms.MenuItem
    Friend WithEvents c_center_NALogin As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LogoDeleteMenu As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LogoPB2 As System.Windows.Forms.PictureBox
    Friend WithEvents c_center_MiteNiaIP As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only a select and an update command carry the number 1, while the commands numbered 2 also
    ''' include insert and delete. Which adapter uses each set is fixed where the commands are
    ''' assigned to adapter properties, not by these declarations.
    ''' </summary>
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents center_trag_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' UpdateDirSelectDlg and FolderBrowserDialog1 are independent FolderBrowserDialog instances.
    ''' Each one keeps its own SelectedPath between showings, so a folder chosen in one is not
    ''' preselected in the other.
    ''' </summary>
    Friend WithEvents UpdateDirSelectDlg As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents n_center_InvoiceDeadline As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents c_center_NAPassword As System.Windows.Forms.TextBox
    Friend WithEvents n_center_StornoFee As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents n_center_GeneralProfit As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents ModifyLoginInfoBTN As System.Windows.Forms.Button
    Friend WithEvents l_center_NAPassword2 As System.Windows.Forms.Label
    Friend WithEvents l_center_NAPassword As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents l_center_NALogin As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents n_center_MiteNia_UniId As System.Windows.Forms.TextBox
    Friend WithEvents l_center_MiteNia_UniId As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataView is a filtered and sorted window over a DataTable rather than a copy of its rows.
    ''' Edits made through it land in the underlying table, and a changed RowFilter changes which
    ''' rows bound controls see.
    ''' </summary>
    Friend WithEvents DefaultCurrView As System.Data.DataView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BankCurrView As System.Data.DataView
    ''' <summary>
    ''' WinForms radio buttons are mutually exclusive only among siblings in the same parent
    ''' container. Which of these options exclude each other therefore depends on the container each
    ''' is placed in.
    ''' </summary>
    Friend WithEvents b_center_StornoAddReq As System.Windows.Forms.RadioButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents c_center_DutyNumber As System.Windows.Forms.TextBox
    Friend WithEvents c_center_Collateral As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' LogoPB and LogoPB2 are separate PictureBox controls, so an image assigned to one is not
    ''' displayed by the other unless it is also set there.
    ''' </summary>
    Friend WithEvents LogoPB As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents c_center_ProxyHost As System.Windows.Forms.TextBox
    Friend WithEvents d_bankacc_DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents n_center_ProxyPort As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents c_center_ProxyLogin As System.Windows.Forms.TextBox
    Friend WithEvents c_center_ProxyPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents c_center_UpdateDir As System.Windows.Forms.TextBox
    Friend WithEvents BrowseUpdateDirBTN As System.Windows.Forms.Button
    Friend WithEvents ShowMeProxyBTN As System.Windows.Forms.Button
    Friend WithEvents l_center_ProxyPassword As System.Windows.Forms.Label
    Friend WithEvents n_bankacc_curr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents l_center_ProxyLogin As System.Windows.Forms.Label
    Friend WithEvents l_center_ProxyPort As System.Windows.Forms.Label
    Friend WithEvents l_center_ProxyHost As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents n_center_defaultcurrency_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents center_IndividualCatalogCode As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents n_center_InsuranceInvoiceCopy As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents d_center_StornoDateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A SqlDataAdapter's Fill and Update act only through the commands set on its SelectCommand,
    ''' InsertCommand, UpdateCommand and DeleteCommand properties. Update throws when a changed row
    ''' needs a command that is not set, such as deleting a row with no DeleteCommand.
    ''' </summary>
    Friend WithEvents BankAccountSDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' An OpenFileDialog only returns the chosen path after ShowDialog gives OK. Opening or reading
    ''' the file is a separate step, and a cancelled dialog leaves FileName unchanged.
    ''' </summary>
    Friend WithEvents LogoFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DeleteBTN As System.Windows.Forms.Button
    Friend WithEvents c_center_NAPassword2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents AddNewBTN As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents c_bankacc_EUAccountNumber As System.Windows.Forms.TextBox
    ''' <summary>
    ''' n_center_CancelFee and n_center_ModifyFee are C1TextBox controls, unlike n_center_StornoFee
    ''' and n_center_GeneralProfit, which are C1NumericEdit. Code that treats all fee inputs alike
    ''' must allow for both control types.
    ''' </summary>
    Friend WithEvents n_center_CancelFee As C1.Win.C1Input.C1TextBox
    Friend WithEvents d_center_FinancialCloseDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ModifyBTN As System.Windows.Forms.Button
    Friend WithEvents center_FinancialClose As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents n_center_ModifyFee As C1.Win.C1Input.C1TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents d_bankacc_DateFrom As C1.Win.C1Input.C1DateEdit
    ''' <summary>
    ''' In C1Command, C1Command objects such as Insert_Command and Delete_Command belong to a
    ''' C1CommandHolder. C1CommandLink items such as Insert_MenuItem and Delete_MenuItem place those
    ''' commands in a menu like LogoMenu. A command's Click event is raised whichever link to it is
    ''' used.
    ''' </summary>
    Friend WithEvents _CommandHolder As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LogoMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents Insert_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents c_bankacc_SWIFT As System.Windows.Forms.TextBox
    Friend WithEvents Insert_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Delete_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents n_center_InvoiceCopy As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents c_center_Shortname As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' BankAccountView is a third DataView beside DefaultCurrView and BankCurrView. As with the
    ''' others, its RowFilter and Sort shape what any control bound to it shows without removing
    ''' rows from the underlying table.
    ''' </summary>
    Friend WithEvents BankAccountView As System.Data.DataView
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CancelBTN As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents c_center_Country As System.Windows.Forms.TextBox
    Friend WithEvents c_center_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents c_bankacc_BankName As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents c_center_Web As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents c_bankacc_AccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents BankTabPage As System.Windows.Forms.TabPage
    Friend WithEvents c_center_Billpostcode As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents c_center_BillAddress As System.Windows.Forms.TextBox
    Friend WithEvents c_center_BillCity As System.Windows.Forms.TextBox
    Friend WithEvents c_center_Licence As System.Windows.Forms.TextBox
    Friend WithEvents c_center_EUTaxNumber As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents c_center_Email As System.Windows.Forms.TextBox
    Friend WithEvents c_center_Fax As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents c_center_Telephone As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents c_center_Taxnumber As System.Windows.Forms.TextBox
    Friend WithEvents SaveBTN As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents c_center_Address As System.Windows.Forms.TextBox
    Friend WithEvents c_center_City As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents c_center_Postcode As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CenterSDA is the second SqlDataAdapter beside BankAccountSDA. Each adapter fills and saves
    ''' only through its own command properties, so saving one adapter's changes does not push the
    ''' other's.
    ''' </summary>
    Friend WithEvents CenterSDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents Delete_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents d_center_Date As C1.Win.C1Input.C1DateEdit
#End Region

    ''' <summary>
    ''' A class-level Dim is Private, so BankaccCM is reachable only inside this class, across all
    ''' its partial parts. It is not WithEvents, so no Handles clause can bind to its
    ''' PositionChanged or CurrentChanged events, and handlers need AddHandler. It stays Nothing
    ''' until assigned, and a CurrencyManager reports Position -1 when its list is empty.
    ''' </summary>
    Dim BankaccCM As CurrencyManager

End Class
