#Region " Imports "

Imports System.Resources
Imports System.Data.SqlClient
Imports Base.Language.Resources
Imports Base.GlobalDef
Imports Base.DB
Imports Base.Utils
Imports Finance.DB
Imports Finance.Utils
Imports Reservation.DB
Imports Reservation.Utils


#End Region

Partial Public Class daldelorService
    Inherits CaltaVik.DataForm

#Region " Designer "

    ''' <summary>
    ''' These fields are declared WithEvents, so any handler that uses Handles on one of them is
    ''' attached to whichever control the field currently holds. Assigning a different control to
    ''' the field moves those handlers to it, and the old control stops raising them here.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A DataGridTableStyle takes effect only when its MappingName matches the list name of the
    ''' grid's data source. The column styles inside it are shown only for columns whose MappingName
    ''' exists in that source.
    ''' </summary>
    Friend WithEvents DataGridTableStyle4 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn15 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn16 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn17 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TransStageGrid As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' A DataView filters and sorts the rows of its DataTable without holding its own copy. Edits
    ''' made through the view change the underlying table.
    ''' </summary>
    Friend WithEvents TransStageView As System.Data.DataView
    Friend WithEvents DataGridTableStyle5 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn18 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn19 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn20 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn21 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn22 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn23 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn24 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn25 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn29 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn14 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents resturn_DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents resturn_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents resturn_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents ResTurnView As System.Data.DataView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents AddNewTurnBTN As System.Windows.Forms.Button
    Friend WithEvents DeleteTurnBTN As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ServicePNL As System.Windows.Forms.Panel
    Friend WithEvents TurnGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TransportPNL As System.Windows.Forms.Panel
    Friend WithEvents ServiceRuleView As System.Data.DataView
    Friend WithEvents TurnServiceView As System.Data.DataView
    Friend WithEvents DataGridTextBoxColumn26 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' One ToolTip component serves every control on the form, each with its own text.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents search_DateInterval As System.Windows.Forms.ComboBox
    Friend WithEvents RefreshBTN As System.Windows.Forms.Button
    Friend WithEvents search_DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents search_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents OnlyTransportBTN As System.Windows.Forms.Button
    Friend WithEvents search_Days As System.Windows.Forms.TextBox
    Friend WithEvents resturn_Days As System.Windows.Forms.TextBox
    Friend WithEvents DateIntervalView As System.Data.DataView
    Friend WithEvents res_OnlyTransport As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridTextBoxColumn28 As System.Windows.Forms.DataGridTextBoxColumn

    Friend WithEvents OkBTN As System.Windows.Forms.Button
    Friend WithEvents AccomodationPNL As System.Windows.Forms.GroupBox
    Friend WithEvents ServPriceGrid As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridBoolColumn1 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents ProgServGrid As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTableStyle3 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn12 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents AddServiceBTN As System.Windows.Forms.Button
    Friend WithEvents DeleteServiceBTN As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The service picker works on the reservation's own ReservationDS: InitializeComponent builds
    ''' the controls, ChangeDataSource points the views at the reservation's tables, InitForm fills
    ''' the rest.
    ''' </summary>
    Public Sub New(ByVal Reservation As daldelorReservation)
        MyBase.New()
        InitializeComponent()
        NoImageBeyondList(Me)
        ChangeDataSource(Reservation)
        RebindGrids()
        InitForm()
    End Sub
#End Region

    ''' <summary>
    ''' Mono's grids keep the lists that their views had when they were bound (before ChangeDataSource gave
    ''' the views their tables, before a reload filled them), and show no rows: they are bound again. A grid
    ''' with no window yet (on the hidden transport panel) refuses the row its list moves to (a turn typed
    ''' before the picker opened: no line was added), so each gets its window first. While the services are read
    ''' they are left unbound (Bind False): a grid bound while its table fills moves to its first row before it has
    ''' it, and from then on refuses every click (a price ticked by mouse was not chosen; Hozzáad added nothing).
    ''' </summary>
    Private Sub RebindGrids(Optional ByVal Bind As Boolean = True)
        Dim Grids() As DataGrid = {ServPriceGrid, ProgServGrid, ResDetGrid, TurnGrid, TransStageGrid}
        Dim Sources() As DataView = {ServicePriceView, ProgramServiceView, ReservationDetailView, ResTurnView, TransStageView}
        For i As Integer = 0 To Grids.Length - 1
            Grids(i).Handle.ToString()
            Grids(i).DataSource = Nothing
            If Bind Then Grids(i).SetDataBinding(Sources(i), "")
        Next
    End Sub

    ''' <summary>
    ''' A button whose image index lies beyond the screen's (blank) image list shows no image, as on
    ''' Windows; Mono would fail to paint it.
    ''' </summary>
    Private Shared Sub NoImageBeyondList(ByVal Parent As Control)
        For Each c As Control In Parent.Controls
            If TypeOf c Is ButtonBase AndAlso Not IsNothing(CType(c, ButtonBase).ImageList) AndAlso CType(c, ButtonBase).ImageIndex >= CType(c, ButtonBase).ImageList.Images.Count Then CType(c, ButtonBase).ImageIndex = -1
            NoImageBeyondList(c)
        Next
    End Sub

End Class
