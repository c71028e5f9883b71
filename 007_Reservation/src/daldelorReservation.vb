Imports System.Data.SqlClient

''' <summary>
''' The reservation record. The main menu opens it by kind (1 own/interior, 2 taken from Mitenia,
''' 3 B2C, 4 B2B); the passenger screen and the list form open one reservation by its id. The
''' search screen fills a new reservation's header and detail rows here.
''' </summary>
Public Class daldelorReservation
    Inherits CaltaVik.DataForm

    Friend WithEvents ReservationDS As ReservationDS
    Friend WithEvents ReservationDA As SqlDataAdapter
    Friend WithEvents ReservationGrid As System.Windows.Forms.DataGrid
    Friend WithEvents res_client_TechId_TourOperator As System.Windows.Forms.ComboBox
    Friend WithEvents ReservationDetailContView As System.Data.DataView

    Private _ReservationKind As Integer
    Private _MiteniaComm As CaltaVik.MiteniaComm
    Private _ResDays As Integer

    Public Sub New(ByVal ReservationKind As Integer)
        MyBase.New()
        _ReservationKind = ReservationKind
        InitializeComponent()
    End Sub

    Public Sub New(ByVal res_UniId As Integer, ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(res_UniId, FormType)
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.ReservationDS = New ReservationDS
        Me.ReservationDA = New SqlDataAdapter
        Me.ReservationGrid = New System.Windows.Forms.DataGrid
        Me.res_client_TechId_TourOperator = New System.Windows.Forms.ComboBox
        Me.ReservationDetailContView = New System.Data.DataView
        CType(Me.ReservationGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.ReservationDS.istReservation
        '
        'ReservationDA
        '
        Me.ReservationDA.SelectCommand = New SqlCommand("SELECT * FROM istReservation WHERE res_SysActive = 1 AND (@res_UniId = 0 OR res_UniId = @res_UniId)")
        Me.ReservationDA.SelectCommand.Parameters.Add(New SqlParameter("@res_UniId", SqlDbType.Int, 4))
        '
        'ReservationDetailContView
        '
        Me.ReservationDetailContView.Table = Me.ReservationDS.istReservationDetailCont
        '
        'res_client_TechId_TourOperator
        '
        Me.res_client_TechId_TourOperator.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "res_client_TechId_TourOperator"))
        Me.res_client_TechId_TourOperator.DataSource = Me.ReservationDS.istClient
        Me.res_client_TechId_TourOperator.DisplayMember = "client_Name"
        Me.res_client_TechId_TourOperator.Dock = System.Windows.Forms.DockStyle.Top
        Me.res_client_TechId_TourOperator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.res_client_TechId_TourOperator.Name = "res_client_TechId_TourOperator"
        Me.res_client_TechId_TourOperator.TabIndex = 0
        Me.res_client_TechId_TourOperator.Tag = "INPUT"
        Me.res_client_TechId_TourOperator.ValueMember = "client_TechId"
        '
        'ReservationGrid
        '
        Me.ReservationGrid.DataSource = Me.ParentView
        Me.ReservationGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReservationGrid.Name = "ReservationGrid"
        Me.ReservationGrid.ReadOnly = True
        Me.ReservationGrid.TabIndex = 1
        Me.ReservationGrid.TabStop = False
        '
        'daldelorReservation
        '
        Me.ClientSize = New System.Drawing.Size(760, 420)
        Me.Controls.Add(Me.ReservationGrid)
        Me.Controls.Add(Me.res_client_TechId_TourOperator)
        Me.Name = "daldelorReservation"
        Me.Text = "Foglalás"
        CType(Me.ReservationGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Private Sub daldelorReservation__InitializeDataForm() Handles MyBase._InitializeDataForm
        ReservationDA.SelectCommand.Parameters("@res_UniId").Value = ID
        ReservationDA.SelectCommand.Connection = Connection
        Dim Builder As New SqlCommandBuilder(ReservationDA)
        ReservationDA.InsertCommand = Builder.GetInsertCommand()
        ReservationDA.UpdateCommand = Builder.GetUpdateCommand()
        ReservationDA.DeleteCommand = Builder.GetDeleteCommand()
        SetNaviButtons(True, True, True, True, False, False, True)
        AddAssistantView("SELECT client_UniId, client_TechId, client_Name, client_trag_UniId FROM istClient WHERE client_SysActive = 1 AND client_Organizer = 1 ORDER BY client_Name", ReservationDS.istClient, "", -1)
        SetParentDataSource(ReservationDA, "res_UniId", "")
        ReservationDS.istReservation.res_BookingDateColumn.DefaultValue = Today
    End Sub

    ''' <summary>The logged-in Mitenia link of a reservation taken from Mitenia; Nothing otherwise.</summary>
    Public Property MiteniaComm() As CaltaVik.MiteniaComm
        Get
            Return _MiteniaComm
        End Get
        Set(ByVal Value As CaltaVik.MiteniaComm)
            _MiteniaComm = Value
        End Set
    End Property

    ''' <summary>Days of the current reservation, as CountResDays last counted them.</summary>
    Public ReadOnly Property ResDays() As Integer
        Get
            Return _ResDays
        End Get
    End Property

    ''' <summary>Counts the days between the current reservation's first and last date.</summary>
    Public Sub CountResDays()
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Position < 0 Then Exit Sub
        If IsDBNull(ParentTableCM.Current("res_DateFrom")) OrElse IsDBNull(ParentTableCM.Current("res_DateTo")) Then
            _ResDays = 0
        Else
            _ResDays = CInt(DateDiff(DateInterval.Day, ParentTableCM.Current("res_DateFrom"), ParentTableCM.Current("res_DateTo")))
        End If
    End Sub

    ''' <summary>
    ''' Sets each active detail row's total as the line editor does: the per-unit discount comes
    ''' off the gross price, times persons, times units.
    ''' </summary>
    Public Sub SetPrices()
        For Each Row As ReservationDS.istReservationDetailRow In ReservationDS.istReservationDetail.Rows
            If Row.RowState <> DataRowState.Deleted AndAlso Not Row.Isresdet_PriceGrossNull AndAlso Not Row.Isresdet_PersonNull AndAlso Not Row.Isresdet_AmountNull Then
                Row.resdet_PriceSum = (Row.resdet_PriceGross - IIf(Row.Isresdet_DiscountNull, 0, Row("resdet_Discount"))) * Row.resdet_Person * Row.resdet_Amount
            End If
        Next
        SumPrice()
    End Sub

    ''' <summary>
    ''' A reseller booking as agent earns brokerage, so its service lines get it calculated.
    ''' </summary>
    Public ReadOnly Property NeedBrokerAge() As Boolean
        Get
            If IsNothing(ParentTableCM) OrElse ParentTableCM.Position < 0 Then Return False
            Return Not IsDBNull(ParentTableCM.Current("res_ResellerAgent")) AndAlso CBool(ParentTableCM.Current("res_ResellerAgent"))
        End Get
    End Property

    ''' <summary>
    ''' The brokerage of one detail line from its price period: a percentage of the line total, or
    ''' an amount per person and unit.
    ''' </summary>
    Public Function CalculateBrokerage(ByVal ResDetailRow As ReservationDS.istReservationDetailRow, ByVal ProgServRow As ReservationDS.istProgramServiceRow) As Decimal
        If IsDBNull(ProgServRow("servprice_brokerage")) Then Return 0
        If Not IsDBNull(ProgServRow("servprice_brokeragepercentbit")) AndAlso CBool(ProgServRow("servprice_brokeragepercentbit")) Then
            Return ResDetailRow.resdet_PriceSum * CDec(ProgServRow("servprice_brokeragepercent")) / 100
        End If
        Return CDec(ProgServRow("servprice_brokerage")) * ResDetailRow.resdet_Person * ResDetailRow.resdet_Amount
    End Function

    ''' <summary>The reservation's price is the sum of its active detail rows' totals.</summary>
    Public Sub SumPrice()
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Position < 0 Then Exit Sub
        Dim Sum As Decimal = 0
        For Each Row As ReservationDS.istReservationDetailRow In ReservationDS.istReservationDetail.Rows
            If Row.RowState <> DataRowState.Deleted AndAlso Not Row.Isresdet_PriceSumNull Then Sum += Row.resdet_PriceSum
        Next
        ParentTableCM.Current("res_Price") = Sum
    End Sub

End Class
