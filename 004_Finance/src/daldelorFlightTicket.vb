Partial Public Class daldelorFlightTicket
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' WithEvents lets methods anywhere in the class attach to a field's events with a Handles
    ''' clause. Assigning a new instance to such a field moves those handlers to the new object, and
    ''' setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each DataView field keeps its own RowFilter and Sort, so controls bound to different views
    ''' can show different rows of the same table without affecting each other.
    ''' </summary>
    Friend WithEvents AirlineViewTab1 As System.Data.DataView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents AirlineViewTab2 As System.Data.DataView
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ftseg_ArrivalCode As System.Windows.Forms.ComboBox
    Friend WithEvents ftseg_DepartureCode As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A DataGridTableStyle only applies to a DataGrid when its MappingName matches the name of the
    ''' list the grid is showing. The DataGridTextBoxColumn and DataGridBoolColumn fields are column
    ''' styles that such a table style can contain.
    ''' </summary>
    Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents CheckDigitNE As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents c_ft_PassangerType As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents n_ft_class_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents c_ft_Number As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents c_ft_Type As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents c_ft_ExchangeNumber As System.Windows.Forms.TextBox
    Friend WithEvents n_ft_TAX2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents InvoicedTooCB As System.Windows.Forms.CheckBox
    Friend WithEvents InactiveTooCB As System.Windows.Forms.CheckBox
    Friend WithEvents c_ft_PassangerName As System.Windows.Forms.TextBox
    Friend WithEvents ft_PriceExtra As C1.Win.C1Input.C1TextBox
    Friend WithEvents ft_HandlingFee As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn16 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn22 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents RefundButton As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents VoidButton As System.Windows.Forms.Button
    Friend WithEvents c_ft_RecordLocator As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents n_ft_Discount2Percent As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents n_ft_PriceHUF As C1.Win.C1Input.C1TextBox
    Friend WithEvents lblPriceHUF As System.Windows.Forms.Label
    Friend WithEvents inv_MakeOutDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnCurrRate As System.Windows.Forms.Button
    Friend WithEvents ft_client_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CheckDigitTick As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents InvoiceBTN As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents inv_Number As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ftseg_Departure As System.Windows.Forms.ComboBox
    Friend WithEvents ftseg_Arrival As System.Windows.Forms.ComboBox
    Friend WithEvents AirportViewArrival As System.Data.DataView
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents AirportViewDeparture As System.Data.DataView
    Friend WithEvents n_ft_Discount2 As C1.Win.C1Input.C1TextBox
    Friend WithEvents InvoicePanel As System.Windows.Forms.Panel
    Friend WithEvents ftseg_Baggage As System.Windows.Forms.TextBox
    Friend WithEvents ftseg_Aircraft As System.Windows.Forms.TextBox
    Friend WithEvents ftseg_FlightNo As System.Windows.Forms.TextBox
    Friend WithEvents ftseg_FareBase As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTextBoxColumn21 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TaxTabPage As System.Windows.Forms.TabPage
    Friend WithEvents CancelTaxBTN As System.Windows.Forms.Button
    Friend WithEvents DeleteTaxBTN As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents n_ft_user_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents n_ft_destcountry_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents n_ft_curr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents c_ft_Route As System.Windows.Forms.TextBox
    Friend WithEvents FilterOnBTN As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FilterOffBTN As System.Windows.Forms.Button
    Friend WithEvents FlightTicketGrid As System.Windows.Forms.DataGrid
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataGridBoolColumn1 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents c_ft_Comment As System.Windows.Forms.TextBox
    Friend WithEvents n_ft_airlines_UniId As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Declared WithEvents like the controls, so handlers for the dataset's own events can also use
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents FlightTicketDS1 As Finance.FlightTicketDS
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label13 As System.Windows.Forms.Label

#Region " Properties & Datamembers "
    ''' <summary>
    ''' Public field, so code outside the class can read or replace this Form reference directly. It
    ''' stays Nothing until something assigns it.
    ''' </summary>
    Public _CallForm As System.Windows.Forms.Form
    ''' <summary>
    ''' Starts as False, like any Boolean field, and stays False until code in some part of the
    ''' class sets it.
    ''' </summary>
    Private _EventHandlingActive As Boolean
    ''' <summary>
    ''' Dim at class level declares a Private field. A CurrencyManager tracks the current position
    ''' in one bound list and raises PositionChanged and CurrentChanged. Each of these three fields
    ''' is Nothing until it is assigned, so reading Position or Current before that throws.
    ''' </summary>
    Dim FlightTicketSegmentsCM As CurrencyManager
    Dim FlightTicketTaxCM As CurrencyManager
    Dim FlightTicketPaymentCM As CurrencyManager
    ''' <summary>
    ''' Holds a single DataRow reference, which starts as Nothing. The row stays attached to its
    ''' table, so if that row is deleted, reading its current values through this field throws
    ''' DeletedRowInaccessibleException.
    ''' </summary>
    Dim CenterRow As DataRow
    Dim PercentCalc As Boolean
    ''' <summary>
    ''' Of the two ToolTip fields, only CurrencyTag is Public, so code outside the class can set
    ''' tips through it. Both are Nothing until constructed.
    ''' </summary>
    Private percToolTip As ToolTip
    Public CurrencyTag As ToolTip
    ''' <summary>
    ''' System.Collections.Stack is non-generic: it stores Object, so popped items must be cast back
    ''' to their type. Calling Pop or Peek on an empty stack throws InvalidOperationException.
    ''' </summary>
    Private FormStateStack As Stack
    ''' <summary>
    ''' An enum field starts at its underlying value 0, whether or not SupportedQUALARA names a member
    ''' with that value.
    ''' </summary>
    Private QUALARA As CaltaVik.Enums.SupportedQUALARA
    ''' <summary>
    ''' Int32 field that starts at 0 until code in some part of the class assigns it.
    ''' </summary>
    Private currUniId As Int32
#End Region

    ''' <summary>
    ''' Typed as the IContainer interface and Nothing until assigned. Disposing a
    ''' System.ComponentModel.Container also disposes every component added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
