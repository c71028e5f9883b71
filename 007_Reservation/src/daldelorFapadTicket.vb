' Declares the fields of a form derived from CaltaVik.DataForm, built around a main record and
' three tab pages for segments, passengers and fares, whose input controls carry the name prefixes
' fp_, fpseg_, fppass_ and fpfare_. Four SqlDataAdapters and four numbered sets of select, insert,
' update and delete SqlCommand objects sit beside the typed dataset FapadTicketDS1, which holds
' the rows those adapters fill and save. DataView fields supply lists for the grids and combo
' boxes. Each of the three tab areas pairs a CurrencyManager with a FormStates value, so each tab
' tracks its own current row and edit mode.
Imports CaltaVik.PublicModule
Imports CaltaVik.CommonModule
Imports CaltaVik.Base.BaseModule
Imports CaltaVik.Base.DBModule
Imports CaltaVik.Insurance.InsuranceModule
Imports CaltaVik.Finance.FinanceModule
Imports CaltaVik.Enums
Imports System.Data
Imports C1.Win.C1List
Imports C1.Win.C1Input
Imports System.Data.SqlClient

Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' DepartureAirportView and ArrivalAirportView are separate DataView objects. Within one
    ''' BindingContext, WinForms keeps one CurrencyManager per bound list, so two combo boxes bound
    ''' to the same view would move together, while separate views let each keep its own selection.
    ''' </summary>
    Friend WithEvents DepartureAirportView As System.Data.DataView
    ''' <summary>
    ''' Every control here is declared WithEvents, so Handles clauses can name it, and assigning a
    ''' new instance to the field moves those handlers onto the new object.
    ''' </summary>
    Friend WithEvents fpseg_departureairport_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents SegmentView As System.Data.DataView
    Friend WithEvents fp_InvoiceCity As System.Windows.Forms.TextBox
    Friend WithEvents fp_InvoiceAddress As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The commands numbered 4 exist in all four roles. During Update, a SqlDataAdapter chooses
    ''' InsertCommand, UpdateCommand or DeleteCommand for each row from its RowState. It throws when
    ''' a row needs a command that was never assigned, so a table whose rows can be added, changed
    ''' and removed needs the full set.
    ''' </summary>
    Friend WithEvents SqlDeleteCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents fp_InvoicePhone As System.Windows.Forms.TextBox
    Friend WithEvents fp_InvoiceCell As System.Windows.Forms.TextBox
    Friend WithEvents fp_InvoiceFax As System.Windows.Forms.TextBox
    Friend WithEvents SqlUpdateCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents fp_InvoiceName As System.Windows.Forms.TextBox
    Friend WithEvents fp_InvoiceZip As System.Windows.Forms.TextBox
    Friend WithEvents fp_BookerEmail As System.Windows.Forms.TextBox
    Friend WithEvents SqlInsertCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents fp_BookerFax As System.Windows.Forms.TextBox
    Friend WithEvents fp_BookerCell As System.Windows.Forms.TextBox
    Friend WithEvents fp_BookerPhone As System.Windows.Forms.TextBox
    Friend WithEvents SqlSelectCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents fp_BookerAddress As System.Windows.Forms.TextBox
    Friend WithEvents fp_BookerCity As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTableStyle5 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents fpseg_DepartureAirport As System.Windows.Forms.ComboBox
    Friend WithEvents fpseg_arrivalairport_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents fpseg_ArrivalAirport As System.Windows.Forms.ComboBox
    Friend WithEvents fp_BookerZip As System.Windows.Forms.TextBox
    Friend WithEvents fp_BookerName As System.Windows.Forms.TextBox
    Friend WithEvents fp_ElectronicTicket As System.Windows.Forms.CheckBox
    Friend WithEvents fp_office_TechId As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' C1DateEdit and C1TextBox come from the imported C1.Win.C1Input namespace. Dates on the main
    ''' record, on segments and on passengers all use C1DateEdit rather than the standard date
    ''' picker, so code that reads or clears them works with the C1Input value model.
    ''' </summary>
    Friend WithEvents fp_LTKDay As C1.Win.C1Input.C1DateEdit
    Friend WithEvents fp_Way As System.Windows.Forms.CheckBox
    Friend WithEvents fp_ImportDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents fp_Segments As System.Windows.Forms.TextBox
    Friend WithEvents fp_Comment As System.Windows.Forms.TextBox
    Friend WithEvents fp_Route As System.Windows.Forms.TextBox
    Friend WithEvents fp_curr_UniId_Foreign As System.Windows.Forms.ComboBox
    Friend WithEvents GTotalCurrView As System.Data.DataView
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ForeignCurrView As System.Data.DataView

    ''' <summary>
    ''' The amount fields of the main record use C1TextBox, as the fpfare_ amounts do further down,
    ''' while the name, address and phone fields stay plain TextBox controls.
    ''' </summary>
    Friend WithEvents fp_ForeignGTotal As C1.Win.C1Input.C1TextBox
    Friend WithEvents fp_ServiceFee As C1.Win.C1Input.C1TextBox
    Friend WithEvents fp_TAX As C1.Win.C1Input.C1TextBox
    Friend WithEvents fp_GTotal As C1.Win.C1Input.C1TextBox
    Friend WithEvents fp_curr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents fp_BookDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents fp_airline_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents fp_Approve As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTextBoxColumn22 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents fp_Auth As System.Windows.Forms.TextBox
    Friend WithEvents fp_TrId As System.Windows.Forms.TextBox
    Friend WithEvents fp_paymode_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridTextBoxColumn16 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' Fill on a SqlDataAdapter runs its SelectCommand and loads the rows into a DataTable of the
    ''' target DataSet. Update writes back only rows whose RowState is Added, Modified or Deleted,
    ''' then accepts those changes, so rows already saved are not sent twice.
    ''' </summary>
    Friend WithEvents FapadTicketSegmentDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents FapadTicketPassengerDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents FapadTicketFareDA As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' A single typed dataset instance is declared on the form. Its class lives in the Reservation
    ''' namespace, which is why the field type is written with that qualifier while the other types
    ''' come from System or C1 namespaces.
    ''' </summary>
    Friend WithEvents FapadTicketDS1 As Reservation.FapadTicketDS
    Friend WithEvents FapadTicketDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn21 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents InvoiceBTN As System.Windows.Forms.Button
    Friend WithEvents SegmentAirlineView As System.Data.DataView
    Friend WithEvents fpseg_airline_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents fpseg_Plane As System.Windows.Forms.TextBox
    Friend WithEvents fpseg_Date As C1.Win.C1Input.C1DateEdit
    Friend WithEvents fpseg_Class As System.Windows.Forms.TextBox
    Friend WithEvents PassengerTabPage As System.Windows.Forms.TabPage
    Friend WithEvents FareTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SegmentTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents PassengerView As System.Data.DataView
    Friend WithEvents fppass_Name As System.Windows.Forms.TextBox
    Friend WithEvents fppass_mister_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents fppass_BirthDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents ModifyPassengerBTN As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents SavePassengerBTN As System.Windows.Forms.Button
    Friend WithEvents DeletePassengerBTN As System.Windows.Forms.Button
    Friend WithEvents CancelPassengerBTN As System.Windows.Forms.Button
    ''' <summary>
    ''' PassengerGrid, FareGrid, SegmentsGrid and DataGrid1 are the four DataGrid controls. A
    ''' DataGrid applies a DataGridTableStyle only when the style's MappingName equals the name of
    ''' the list it is showing; otherwise it falls back to a default layout with every column.
    ''' </summary>
    Friend WithEvents PassengerGrid As System.Windows.Forms.DataGrid
    Friend WithEvents fppass_PasspNum As System.Windows.Forms.TextBox
    Friend WithEvents fppass_PasspType As System.Windows.Forms.TextBox
    Friend WithEvents fppass_PasspValid As C1.Win.C1Input.C1DateEdit
    Friend WithEvents fppass_PasspCtry As System.Windows.Forms.TextBox
    Friend WithEvents fppass_PasspNation As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents AddNewPassengerBTN As System.Windows.Forms.Button
    Friend WithEvents FareGrid As System.Windows.Forms.DataGrid
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents FareView As System.Data.DataView
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents ModifyFareBTN As System.Windows.Forms.Button
    Friend WithEvents AddNewFareBTN As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn20 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SaveFareBTN As System.Windows.Forms.Button
    Friend WithEvents DeleteFareBTN As System.Windows.Forms.Button
    Friend WithEvents CancelFareBTN As System.Windows.Forms.Button
    ''' <summary>
    ''' fppass_Type and fpfare_Type are both combo boxes, so the type of a passenger and of a fare
    ''' is picked from a list, unlike the free-text passport fields above.
    ''' </summary>
    Friend WithEvents fppass_Type As System.Windows.Forms.ComboBox
    Friend WithEvents fpfare_Type As System.Windows.Forms.ComboBox
    Friend WithEvents fpfare_Num As System.Windows.Forms.TextBox
    Friend WithEvents fpfare_BaseFare As C1.Win.C1Input.C1TextBox
    Friend WithEvents fpfare_DFare As C1.Win.C1Input.C1TextBox
    Friend WithEvents fpfare_ServiceFee As C1.Win.C1Input.C1TextBox
    Friend WithEvents fp_NotInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents fpfare_Total As C1.Win.C1Input.C1TextBox
    Friend WithEvents fpfare_TAX As C1.Win.C1Input.C1TextBox
    Friend WithEvents fpseg_DepartureTerminal As System.Windows.Forms.TextBox
    Friend WithEvents fpseg_ArrivalTerminal As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Despite the BTN suffix, InvoicedTooBTN is a CheckBox, so it holds a Checked state that code
    ''' can read at any time, not just a click.
    ''' </summary>
    Friend WithEvents InvoicedTooBTN As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridTextBoxColumn19 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' The c_fp_ text boxes follow a different prefix from the fp_ controls. Their names are kept
    ''' as they stand, since nothing shown here ties them to a column.
    ''' </summary>
    Friend WithEvents c_fp_Reference As System.Windows.Forms.TextBox
    Friend WithEvents c_fp_LCC As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents c_fp_RecordLocator As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SupplierButton As System.Windows.Forms.Button
    Friend WithEvents supp_Number As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Five DataGridTableStyle fields serve the grids. Each style's GridColumnStyles collection
    ''' decides which columns appear and how they are formatted for the list whose name it matches.
    ''' </summary>
    Friend WithEvents DataGridTableStyle4 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents supp_MakeOutDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents inv_Number As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents inv_MakeOutDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents ModifyBTN As System.Windows.Forms.Button
    Friend WithEvents AddNewBTN As System.Windows.Forms.Button
    Friend WithEvents DeleteBTN As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ArrivalAirportView As System.Data.DataView
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SaveBTN As System.Windows.Forms.Button
    Friend WithEvents CancelBTN As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SqlDeleteCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridTextBoxColumn12 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataGridBoolColumn draws a boolean column as a check box. When its AllowNull property is
    ''' true, a DBNull value shows as a third, indeterminate state instead of checked or unchecked.
    ''' </summary>
    Friend WithEvents DataGridBoolColumn1 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents SqlUpdateCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle3 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn14 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridTextBoxColumn15 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn17 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn18 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SqlInsertCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents SegmentsGrid As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' SqlSelectCommand3 is written as SqlClient.SqlCommand, which resolves through Imports
    ''' System.Data to the same System.Data.SqlClient.SqlCommand type as the other command fields.
    ''' </summary>
    Friend WithEvents SqlSelectCommand3 As SqlClient.SqlCommand

#End Region

    ''' <summary>
    ''' A CurrencyManager tracks Position and Current for one bound list. Its EndCurrentEdit commits
    ''' pending control edits into the current row, and CancelCurrentEdit discards them. Position is
    ''' -1 when the list is empty, so code reading Current must allow for that.
    ''' </summary>
    Private SegmentCM As System.Windows.Forms.CurrencyManager
    ''' <summary>
    ''' The segment tab keeps its own FormStates value, apart from the state of the main record, so
    ''' the segment area can be in a different edit mode from the form.
    ''' </summary>
    Private SegmentTabpageState As CaltaVik.Enums.FormStates
    ''' <summary>
    ''' The passenger tab gets its own CurrencyManager and state, so moving through passengers or
    ''' cancelling a passenger edit does not touch the segment or fare position.
    ''' </summary>
    Private PassengerCM As System.Windows.Forms.CurrencyManager
    Private PassengerTabpageState As CaltaVik.Enums.FormStates
    ''' <summary>
    ''' The fare tab repeats the same pairing. The three managers and three states stay independent,
    ''' and each tab's buttons and grid only need to consult their own pair.
    ''' </summary>
    Private FareCM As System.Windows.Forms.CurrencyManager
    Private FareTabpageState As CaltaVik.Enums.FormStates

End Class
