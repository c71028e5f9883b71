Partial Public Class daldelorReservationSearch
	Inherits CaltaVik.DataForm

       ''' <summary>
       ''' Every field here is WithEvents, so any Handles clause on it follows whatever object is
       ''' assigned. Assigning a new instance moves those handlers to it, and Nothing leaves them
       ''' unattached. Renaming a field breaks each Handles clause that names it.
       ''' </summary>
       Friend WithEvents Search_TransDirection_UniId As System.Windows.Forms.ComboBox
       ''' <summary>
       ''' Both combo boxes report the selected row's ValueMember column through SelectedValue, so
       ''' they give Nothing until a data source with ValueMember is bound and an item is chosen.
       ''' </summary>
       Friend WithEvents Search_TransType_UniId As System.Windows.Forms.ComboBox

       ''' <summary>
       ''' This field has the same name as its type, and TurnRow and AccomRow below still use that
       ''' name as a type qualifier to reach nested row classes, so renaming the field or the type
       ''' needs both sides checked.
       ''' </summary>
       Friend WithEvents ReservationSearchDS As ReservationSearchDS
       ''' <summary>
       ''' A DataView's filter and sort never change its table, so several views can show different
       ''' rows of one table.
       ''' </summary>
       Friend WithEvents TourOperatorView As System.Data.DataView
       ''' <summary>
       ''' Until filtered, each of these views lists every non-deleted row of its table, since an
       ''' empty RowFilter excludes nothing.
       ''' </summary>
       Friend WithEvents ResellerView As System.Data.DataView

       ''' <summary>
       ''' A table style takes effect only while its MappingName matches the table the grid shows.
       ''' Each column shows data only when its MappingName matches a column name.
       ''' </summary>
       Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
       ''' <summary>
       ''' The order of columns on screen follows the order in which they are added to
       ''' GridColumnStyles, not the numbers in their names, so this group and the one under
       ''' DataGridTableStyle3 may interleave freely.
       ''' </summary>
       Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
       ''' <summary>
       ''' Setting Enabled or Visible on a GroupBox or Panel carries to every child control, so a
       ''' whole block of search fields can be switched with one property.
       ''' </summary>
       Friend WithEvents SearchPNL As System.Windows.Forms.GroupBox
       Friend WithEvents AccomodationPNL As System.Windows.Forms.GroupBox
       Friend WithEvents SearchModePNL As System.Windows.Forms.Panel
       Friend WithEvents Search_DateInterval As System.Windows.Forms.ComboBox
       Friend WithEvents Search_DateFrom As C1.Win.C1Input.C1DateEdit
       ''' <summary>
       ''' NumericUpDown values are Decimal and stay within Minimum and Maximum, so passenger
       ''' counts are not Integers.
       ''' </summary>
       Friend WithEvents Search_Infant As System.Windows.Forms.NumericUpDown
       ''' <summary>
       ''' Minimum and Maximum bound what the user can enter, but setting Value in code outside that
       ''' range throws an ArgumentOutOfRangeException.
       ''' </summary>
       Friend WithEvents Search_Child As System.Windows.Forms.NumericUpDown
       Friend WithEvents Search_Adult As System.Windows.Forms.NumericUpDown
       ''' <summary>
       ''' These views filter location tables independently, so narrowing one does not narrow the
       ''' others unless code updates each RowFilter.
       ''' </summary>
       Friend WithEvents CityView As System.Data.DataView
       Friend WithEvents CountryView As System.Data.DataView
       Friend WithEvents RegionView As System.Data.DataView
       ''' <summary>
       ''' These are Windows Forms DataGrid controls, which show a table through DataGridTableStyle
       ''' objects rather than DataGridView columns.
       ''' </summary>
       Friend WithEvents ServPriceGrid As System.Windows.Forms.DataGrid
       Friend WithEvents ProgramServiceView As System.Data.DataView
       Friend WithEvents ServicePriceView As System.Data.DataView
       Friend WithEvents ProgServGrid As System.Windows.Forms.DataGrid
       Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
       Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid

       ''' <summary>
       ''' Radio buttons under the same parent uncheck each other, and moving one to another
       ''' container ends that.
       ''' </summary>
       Friend WithEvents ReservationCB As System.Windows.Forms.RadioButton
       ''' <summary>
       ''' A DataRow belongs to exactly one table, so a row from ReservationSearchDS cannot be added
       ''' to a table here directly and must be copied, for example with ImportRow.
       ''' </summary>
       Friend WithEvents ReservationDS As ReservationDS
       Friend WithEvents ReservationDetailView As System.Data.DataView
       Friend WithEvents DataGridTableStyle3 As System.Windows.Forms.DataGridTableStyle
       Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn12 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents DataGridTextBoxColumn14 As System.Windows.Forms.DataGridTextBoxColumn
       Friend WithEvents ChoosedServicesView As System.Data.DataView

	Friend WithEvents MoreTurnCB As System.Windows.Forms.RadioButton

	''' <summary>
	''' Views over the same table share its rows, so an edit made through AccomView shows in every
	''' other view of that table at once.
	''' </summary>
	Friend WithEvents AccomServiceView As System.Data.DataView
	Friend WithEvents AccomView As System.Data.DataView
	Friend WithEvents TurnView As System.Data.DataView
	Friend WithEvents TransportView As System.Data.DataView
	Friend WithEvents InfoPNL As System.Windows.Forms.GroupBox
       ''' <summary>
       ''' These three controls are declared WithEvents like the rest, so handlers tied to them by
       ''' Handles follow whatever instances get assigned.
       ''' </summary>
       Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
       Friend WithEvents Label2 As System.Windows.Forms.Label
       Friend WithEvents C1DateEdit1 As C1.Win.C1Input.C1DateEdit

       ''' <summary>
       ''' The base DataForm constructor runs first, while every field here is still Nothing, so any
       ''' base code reaching these fields before InitializeComponent returns would find them unset.
       ''' </summary>
       Public Sub New()
              MyBase.New()
              InitializeComponent()
       End Sub

       ''' <summary>
       ''' These radio buttons follow the grouping rule given above: only the ones sharing a parent
       ''' uncheck each other.
       ''' </summary>
       Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
       Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
       Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
       Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
       Friend WithEvents Label16 As System.Windows.Forms.Label
       Friend WithEvents Label17 As System.Windows.Forms.Label
       Friend WithEvents Label18 As System.Windows.Forms.Label
       Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
       Friend WithEvents Label10 As System.Windows.Forms.Label
       Friend WithEvents Label13 As System.Windows.Forms.Label
       Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
       Friend WithEvents Search_Accom_UniId As System.Windows.Forms.ComboBox
       Friend WithEvents Label6 As System.Windows.Forms.Label
       Friend WithEvents Search_AccomCategory_UniId As System.Windows.Forms.ComboBox
       Friend WithEvents Label7 As System.Windows.Forms.Label
       Friend WithEvents Search_AccomType_UniId As System.Windows.Forms.ComboBox
       Friend WithEvents Label9 As System.Windows.Forms.Label
       Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
       Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
       Friend WithEvents Search_City_UniId As System.Windows.Forms.ComboBox
       Friend WithEvents Label5 As System.Windows.Forms.Label
       Friend WithEvents Search_Country_UniId As System.Windows.Forms.ComboBox
       Friend WithEvents Label3 As System.Windows.Forms.Label
       Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
       Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
       Friend WithEvents Search_Reseller_TechId As System.Windows.Forms.ComboBox
       Friend WithEvents Label23 As System.Windows.Forms.Label
       Friend WithEvents Search_Program_UniId As System.Windows.Forms.ComboBox
       Friend WithEvents Label1 As System.Windows.Forms.Label
       Friend WithEvents Label4 As System.Windows.Forms.Label
       Friend WithEvents Search_Region_UniId As System.Windows.Forms.ComboBox
       Friend WithEvents Label8 As System.Windows.Forms.Label
       Friend WithEvents Label20 As System.Windows.Forms.Label
       Friend WithEvents Label31 As System.Windows.Forms.Label
       ''' <summary>
       ''' Clicks on these buttons reach code only through Handles clauses or AddHandler, and
       ''' neither button does anything by itself.
       ''' </summary>
       Friend WithEvents BackBTN As System.Windows.Forms.Button
       Friend WithEvents NextBTN As System.Windows.Forms.Button

       ''' <summary>
       ''' Unlike the controls above, these fields are not WithEvents, so no Handles clause can use
       ''' them and any events must be attached with AddHandler.
       ''' </summary>
       Private ReservationFrm As daldelorReservation
       ''' <summary>
       ''' A typed row keeps pointing at its DataRow, and reading columns of a row that has been
       ''' deleted throws DeletedRowInaccessibleException, so the row's RowState needs checking
       ''' before use.
       ''' </summary>
       Private ResDetContRow As ReservationDS.istReservationDetailContRow
       ''' <summary>
       ''' Both row fields start as Nothing, and a row that is removed from its table becomes
       ''' Detached while this reference still holds it.
       ''' </summary>
       Private TurnRow As ReservationSearchDS.istTurnRow
       Private AccomRow As ReservationSearchDS.istAccomRow
       ''' <summary>
       ''' The field defaults to 0 and keeps that value until assigned, so nothing in this class
       ''' tells an unset client type apart from a real value of 0.
       ''' </summary>
       Private ClientType As Integer

End Class
