' Declares the state and the Windows Forms controls of a reservation booking form that derives
' from CaltaVik.DataForm. The constructor runs the base form's setup first and then
' InitializeComponent, which creates the controls held in the WithEvents fields. Dispose releases
' the designer's component container before handing off to the base class. The private fields in
' the Declarations region hold counters, dates and references that the class shares between its
' methods.
Imports Reservation.HelpProvider
Imports Base.Screen
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataGrid
Imports Finance.Finance.VoucherDS
Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm

#Region "Declarations"
    Private TabChanged As Boolean = False
    Private ActiveTab As TabPage = Nothing
    ''' <summary>
    ''' Assigning Nothing to a Date gives its default value, midnight on 1 January of year 1, not a
    ''' null, so any check for "unset" has to compare against that value.
    ''' </summary>
    Private ToDay As Date = Nothing
    Private Client_TechId As Integer = 0
    Private ReservationFrm As daldelorReservation
    ''' <summary>
    ''' Neither date has an initializer, so both also start at the Date default until code assigns
    ''' them.
    ''' </summary>
    Private DateFrom, DateTo As Date
    ''' <summary>
    ''' Int16 holds at most 32767 people, and arithmetic beyond that raises an overflow exception in
    ''' checked Visual Basic code.
    ''' </summary>
    Private HeadCount As Int16 = 0
    Private Remain_HeadCount_Transport As Int16 = 0
    ''' <summary>
    ''' This counter starts at 1, while the other counters start at 0, so code that reads it before
    ''' any update sees one rather than none.
    ''' </summary>
    Private TurnCount As Int16 = 1
#End Region

    Public Sub New()
        ' The base constructor runs before InitializeComponent, so anything the data form sets up
        ' already exists when the controls are created and configured.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' When disposing is True, the call comes from Dispose() and managed objects may be released.
    ''' When it is False, the call comes from finalization and only the base class is called.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The container stays Nothing when the designer added no components that need it, and
            ' this check avoids a NullReferenceException in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs on both paths, so the base form always releases its own resources after this
        ' class has released its components.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Declaring controls WithEvents lets handler methods attach through Handles clauses. Assigning
    ''' a new object to such a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' A DataView gives a filtered and sorted view over a table without copying its rows, and it
    ''' can serve as the data source for a combo box or grid.
    ''' </summary>
    Friend WithEvents RegionView As System.Data.DataView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents AccomView As System.Data.DataView
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SearchPNL As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Search_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Accom_DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Accom_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents DataGridBoolColumn3 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents TransportDirection_UniId_Info As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents DateToInterval As System.Windows.Forms.TextBox
    Friend WithEvents DataGridBoolColumn2 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents DateFromInterval As System.Windows.Forms.TextBox
    Friend WithEvents TransportType_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents TransportDirection_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents Category As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TransContBack and TransContThere are two separate views, so each can carry its own filter
    ''' over the transport data.
    ''' </summary>
    Friend WithEvents TransContBack As System.Data.DataView
    Friend WithEvents TransContThere As System.Data.DataView
    ''' <summary>
    ''' NumericUpDown values are Decimal, so they need converting before they are stored in Int16
    ''' fields such as HeadCount.
    ''' </summary>
    Friend WithEvents DiffrenceFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents DiffrenceTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Adults As System.Windows.Forms.NumericUpDown
    Friend WithEvents Children As System.Windows.Forms.NumericUpDown
    Friend WithEvents Infants As System.Windows.Forms.NumericUpDown
    Friend WithEvents Region_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents AccomodationType_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents ProgramType_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Program_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents Organizer_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents Catalog_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents AccomTypeView As System.Data.DataView
    Friend WithEvents ProgramTypeView As System.Data.DataView
    ''' <summary>
    ''' The typed dataset holds the tables that the DataView fields in this form filter and sort.
    ''' </summary>
    Friend WithEvents ReservationBookingDS As Reservation.ReservationBookingDS
    Friend WithEvents AccomodationPNL As System.Windows.Forms.Panel
    Friend WithEvents TransportPNL As System.Windows.Forms.Panel
    Friend WithEvents NextBTN As System.Windows.Forms.Button
    Friend WithEvents BackBTN As System.Windows.Forms.Button
    Friend WithEvents BookingBTN As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CatalogView As System.Data.DataView
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle3 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ProgramView As System.Data.DataView
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn14 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn

End Class
