' Declares the fields and constructors of a client-editing data form derived from
' CaltaVik.DataForm: its controls, command links, two SqlDataAdapter/dataset pairs and a DataView,
' plus the client type and filter text chosen at construction. Each of the six constructors calls
' a base constructor, records the client type (two of them also record a filter string) and runs
' InitializeComponent. The constructor given only an id and a form type works out the client type
' itself, after InitializeComponent, by reading the client and supplier flags of that row through
' the base Connection. Dispose releases the components container and then always hands off to the
' base class.
Option Strict Off
Option Explicit On 

Imports System.Data.SqlClient

Partial Public Class daldelorClient
	Inherits CaltaVik.DataForm

	''' <summary>
	''' WithEvents lets Handles clauses elsewhere in this partial class attach to these controls'
	''' and commands' events; replacing such a field's instance detaches handlers bound to the old
	''' one.
	''' </summary>
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents _CommandHolder As C1.Win.C1Command.C1CommandHolder
	Friend WithEvents Passenger_MenuItem As C1.Win.C1Command.C1CommandLink
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Airline_MenuItem As C1.Win.C1Command.C1Command
	Friend WithEvents C1CommandLink1 As C1.Win.C1Command.C1CommandLink
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents client_Guide As System.Windows.Forms.TextBox
	Friend WithEvents client_CustomDeadlineDays As System.Windows.Forms.NumericUpDown
	Friend WithEvents client_CustomDeadline As System.Windows.Forms.CheckBox
	Friend WithEvents Delete_MenuItem As C1.Win.C1Command.C1CommandLink
	Friend WithEvents c_client_PCC As System.Windows.Forms.TextBox
	Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Delete_Command As C1.Win.C1Command.C1Command
	Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
	''' <summary>
	''' Second adapter/dataset pair, kept apart from ClientDA/ClientDS; the numbered SqlCommand
	''' fields supply select, insert, update and delete commands for the two adapters.
	''' </summary>
	Friend WithEvents ClientRequiredFieldDS As Finance.ClientRequiredFieldDS
	Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
	Friend WithEvents ClientRequiredFieldsDA As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
	Friend WithEvents c_Comment As System.Windows.Forms.TextBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents c_client_ContactPhone As System.Windows.Forms.TextBox
	Friend WithEvents c_client_airline_BSPCode As System.Windows.Forms.TextBox
	Friend WithEvents InsertForeign_Command As C1.Win.C1Command.C1Command
	Friend WithEvents InsertInland_Command As C1.Win.C1Command.C1Command
	Friend WithEvents InsertForeign_MenuItem As C1.Win.C1Command.C1CommandLink
	Friend WithEvents InsertInland_MenuItem As C1.Win.C1Command.C1CommandLink
	Friend WithEvents trag_UID As System.Windows.Forms.TextBox
	Friend WithEvents c_client_ContactName As System.Windows.Forms.TextBox
	Friend WithEvents c_client_Bankname As System.Windows.Forms.TextBox
	Friend WithEvents client_OrganizerMixed As System.Windows.Forms.CheckBox
	Friend WithEvents client_ResellerMixed As System.Windows.Forms.CheckBox
	Friend WithEvents AgencyTypePanel As System.Windows.Forms.Panel
	Friend WithEvents BrokerageZoneBTN As System.Windows.Forms.Button
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents OfficeCHB As System.Windows.Forms.CheckBox
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents InsertReseller_Command As C1.Win.C1Command.C1Command
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents InsertOrganizer_Command As C1.Win.C1Command.C1Command
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents TravelAgencyMenu As C1.Win.C1Command.C1ContextMenu
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents client_B2B As System.Windows.Forms.CheckBox
	Friend WithEvents client_B2C As System.Windows.Forms.CheckBox
	''' <summary>
	''' A DataView over client data, so sorting or filtering it leaves the underlying DataTable
	''' untouched.
	''' </summary>
	Friend WithEvents ClientView As System.Data.DataView
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents client_client_TechId As System.Windows.Forms.ComboBox
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents c_client_ClientBookingCode As System.Windows.Forms.TextBox
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents c_client_SupplierBookingCode As System.Windows.Forms.TextBox
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents c_client_KeepBookingClientCode As System.Windows.Forms.TextBox
	Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
	Friend WithEvents c_client_Name As System.Windows.Forms.TextBox
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
	Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents TravelAgencyBTN As System.Windows.Forms.Button
	Friend WithEvents client_Organizer As System.Windows.Forms.CheckBox
	Friend WithEvents client_OrganizerAgent As System.Windows.Forms.CheckBox
	Friend WithEvents client_OrganizerConsignee As System.Windows.Forms.CheckBox
	Friend WithEvents client_ResellerConsignee As System.Windows.Forms.CheckBox
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents client_Supplier As System.Windows.Forms.CheckBox
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents c_Client_TAXNumber As System.Windows.Forms.TextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents c_Client_code As System.Windows.Forms.TextBox
	Friend WithEvents client_ResellerAgent As System.Windows.Forms.CheckBox
	Friend WithEvents client_Representation As System.Windows.Forms.CheckBox
	Friend WithEvents client_Reseller As System.Windows.Forms.CheckBox
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents client_Client As System.Windows.Forms.CheckBox
	Friend WithEvents l_Client_code As System.Windows.Forms.Label
	Friend WithEvents l_client_Name As System.Windows.Forms.Label
	Friend WithEvents client_Active As System.Windows.Forms.CheckBox
	Friend WithEvents ClientAvailGrid As CaltaVik.AvailGrid
	Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
	Friend WithEvents client_country_UniId As System.Windows.Forms.ComboBox
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents client_clienttype_UniId As System.Windows.Forms.ComboBox
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents l_inv_Country As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Passenger_Command As C1.Win.C1Command.C1Command
	Friend WithEvents client_date As C1.Win.C1Input.C1DateEdit
	''' <summary>
	''' Main client dataset and its adapter; Fill and Update through ClientDA move rows between
	''' istClient-related tables and this typed dataset.
	''' </summary>
	Friend WithEvents ClientDS As Finance.ClientDS
	Friend WithEvents ClientDA As System.Data.SqlClient.SqlDataAdapter
	Friend WithEvents client_Office_TechId As System.Windows.Forms.ComboBox
	Friend WithEvents client_User_TechId As System.Windows.Forms.ComboBox
	Friend WithEvents Label12 As System.Windows.Forms.Label

	''' <summary>
	''' Set by every constructor except the id-and-form-type one, where it is derived from the
	''' database row and keeps the enum's default value if that lookup fails.
	''' </summary>
	Private _ClientType As CaltaVik.Enums.ClientType
	Private _ClientCodeIsNumber As Boolean
	''' <summary>
	''' Only the two filtered constructors overwrite this, so the other four leave it as the
	''' initializer's value.
	''' </summary>
	Private _FilterSQL As String = ""

	''' <summary>
	''' Nothing in this file assigns it; Dispose releases it only when it is not Nothing.
	''' </summary>
	Private components As System.ComponentModel.IContainer

	'**************************************************

	Public Sub New(ByVal ClientType As CaltaVik.Enums.ClientType)
		' Unlike the other constructors, this one gives the base class neither an id nor a form
		' type.
		MyBase.New()
		Me._ClientType = ClientType

		' This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	'**************************************************

	Public Sub New(ByVal Client_UniId As Integer, ByVal FormType As CaltaVik.Enums.FormTypes)
		' The record id and form type go to the base first, so the Connection used below is
		' whatever the base constructor set up.
		MyBase.New(Client_UniId, FormType)
		' This call is required by the Windows Form Designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.

		' Típusának lekérdezése, amely az űrlap feliratában fog megjelenni.
		Try
			' The integer id is appended as its decimal text; if no row matches, Rows(0) throws
			' and the Catch below handles it, leaving _ClientType unchanged.
			Dim _Row As DataRow = CaltaVik.Globals.ExecuteReader("SELECT client_Client, client_Supplier FROM istClient WHERE client_UniId=" & Client_UniId.ToString, Me.Connection, Nothing, False, Nothing, -1).Rows(0)
			' The three checks run in sequence and later ones win: client-only gives Client,
			' supplier-only gives Supplier.
			If CBool(_Row.Item("client_Client")) Then Me._ClientType = CaltaVik.Enums.ClientType.Client
			' Overrides the Client choice above whenever the supplier flag is also set, which the
			' next line then refines.
			If CBool(_Row.Item("client_Supplier")) Then Me._ClientType = CaltaVik.Enums.ClientType.Supplier
			' With Option Strict Off, And on the two Object values is resolved at run time; for
			' True/True the sequence goes Client, then Supplier, then Undefined. For False/False
			' none of the three lines fires.
			If CBool(_Row.Item("client_Client") And _Row.Item("client_Supplier")) Then Me._ClientType = CaltaVik.Enums.ClientType.Undefined
		Catch ex As Exception
			' Logs the exception together with the exact SQL text instead of rethrowing, so the
			' form still opens; a DBNull flag makes CBool throw and also lands here.
			CaltaVik.Globals.Log(ex, "Hiba keletkezett lekérdezés közben!", Me.GetType.ToString, "SELECT client_Client, client_Supplier FROM istClient WHERE client_UniId=" & Client_UniId.ToString)
		End Try
	End Sub

	'**************************************************

	Public Sub New(ByVal ClientType As CaltaVik.Enums.ClientType, ByVal FormType As CaltaVik.Enums.FormTypes)
		' Passes 0 as the id together with FormType, whereas the parameterless base constructor
		' above receives neither.
		MyBase.New(0, FormType)
		Me._ClientType = ClientType

		' This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	'**************************************************

	Public Sub New(ByVal Client_UniId As Integer, ByVal ClientType As CaltaVik.Enums.ClientType, ByVal FormType As CaltaVik.Enums.FormTypes)
		MyBase.New(Client_UniId, FormType)
		Me._ClientType = ClientType

		' This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	'Szűrt lekérdezéshez.

	Public Sub New(ByVal ClientType As CaltaVik.Enums.ClientType, ByVal FormType As CaltaVik.Enums.FormTypes, ByVal FilterSQL As String)
		' Same base call as the two-argument constructor; the difference is only the stored filter
		' string.
		MyBase.New(0, FormType)
		Me._ClientType = ClientType

		' Stored before InitializeComponent runs, so anything reached from there already sees the
		' caller's filter.
		Me._FilterSQL = FilterSQL

		' This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	'Szűrt lekérdezéshez.

	Public Sub New(ByVal Client_UniId As Integer, ByVal ClientType As CaltaVik.Enums.ClientType, ByVal FormType As CaltaVik.Enums.FormTypes, ByVal FilterSQL As String)
		' Combines an explicit record id with a caller-supplied type and filter; no database
		' lookup is made to check the type against the row.
		MyBase.New(Client_UniId, FormType)
		Me._ClientType = ClientType

		Me._FilterSQL = FilterSQL

		' This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	'**************************************************

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' Managed components are released only when disposing is True, meaning a call through
		' Dispose() rather than from a finalizer.
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		' Called on both paths so the base form always releases its own resources, whatever the
		' value of disposing.
		MyBase.Dispose(disposing)
	End Sub
End Class
