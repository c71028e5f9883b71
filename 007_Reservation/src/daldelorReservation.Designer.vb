<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorReservation
    Inherits CaltaVik.DataForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReservationDS As ReservationDS
    Friend WithEvents SalesClientTable As System.Data.DataTable
    Friend WithEvents ReservationDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ResDetDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ResDetContDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ResTurnDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ResPassDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ResPassTurnDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ReservationDetailContView As System.Data.DataView
    Friend WithEvents ResDetEmptyView As System.Data.DataView
    Friend WithEvents HeaderPNL As System.Windows.Forms.Panel
    Friend WithEvents res_client_TechId_TourOperator As System.Windows.Forms.ComboBox
    Friend WithEvents ResTAB As System.Windows.Forms.TabControl
    Friend WithEvents L_res_Number As System.Windows.Forms.Label
    Friend WithEvents res_Number As System.Windows.Forms.TextBox
    Friend WithEvents L_res_PositionNumber As System.Windows.Forms.Label
    Friend WithEvents res_PositionNumber As System.Windows.Forms.TextBox
    Friend WithEvents L_res_BookingDate As System.Windows.Forms.Label
    Friend WithEvents res_BookingDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents L_res_client_TechId_Sales As System.Windows.Forms.Label
    Friend WithEvents res_client_TechId_Sales As System.Windows.Forms.ComboBox
    Friend WithEvents L_res_client_TechId_TourOperator As System.Windows.Forms.Label
    Friend WithEvents L_res_program_UniId As System.Windows.Forms.Label
    Friend WithEvents res_program_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents L_res_curr_UniId As System.Windows.Forms.Label
    Friend WithEvents res_curr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents L_res_Price As System.Windows.Forms.Label
    Friend WithEvents res_Price As System.Windows.Forms.TextBox
    Friend WithEvents L_res_DateFrom As System.Windows.Forms.Label
    Friend WithEvents res_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents L_res_DateTo As System.Windows.Forms.Label
    Friend WithEvents res_DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents L_res_Adult As System.Windows.Forms.Label
    Friend WithEvents res_Adult As System.Windows.Forms.TextBox
    Friend WithEvents L_res_Child As System.Windows.Forms.Label
    Friend WithEvents res_Child As System.Windows.Forms.TextBox
    Friend WithEvents L_res_Infant As System.Windows.Forms.Label
    Friend WithEvents res_Infant As System.Windows.Forms.TextBox
    Friend WithEvents L_res_ClientName As System.Windows.Forms.Label
    Friend WithEvents res_ClientName As System.Windows.Forms.TextBox
    Friend WithEvents L_res_Comment As System.Windows.Forms.Label
    Friend WithEvents res_Comment As System.Windows.Forms.TextBox
    Friend WithEvents res_StornoInsurance As System.Windows.Forms.CheckBox
    Friend WithEvents ServiceBTN As System.Windows.Forms.Button
    Friend WithEvents ResDetBTN As System.Windows.Forms.Button
    Friend WithEvents SeatingBTN As System.Windows.Forms.Button
    Friend WithEvents FacultativeBTN As System.Windows.Forms.Button
    Friend WithEvents BirthDateBTN As System.Windows.Forms.Button
    Friend WithEvents PaymentBTN As System.Windows.Forms.Button
    Friend WithEvents InsuranceBTN As System.Windows.Forms.Button
    Friend WithEvents StornoBTN As System.Windows.Forms.Button
    Friend WithEvents VoucherBTN As System.Windows.Forms.Button
    Friend WithEvents DetailPage As System.Windows.Forms.TabPage
    Friend WithEvents ResDetGrid As System.Windows.Forms.DataGrid
    Friend WithEvents ResDetGridStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents ResDetGrid_resdet_Name As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ResDetGrid_resdet_DateFrom As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ResDetGrid_resdet_DateTo As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ResDetGrid_resdet_Person As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ResDetGrid_resdet_Amount As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ResDetGrid_resdet_PriceGross As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ResDetGrid_resdet_PriceSum As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PassengerPage As System.Windows.Forms.TabPage
    Friend WithEvents PassengerGrid As System.Windows.Forms.DataGrid
    Friend WithEvents PassengerGridStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents PassengerGrid_respass_Name As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PassengerGrid_respass_DateOfBirth As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PassengerGrid_respass_Main As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents PassengerGrid_respass_Child As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents TurnPage As System.Windows.Forms.TabPage
    Friend WithEvents TurnGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TurnGridStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents TurnGrid_resturn_Name As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TurnGrid_resturn_DateFrom As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TurnGrid_resturn_DateTo As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents FinancePage As System.Windows.Forms.TabPage
    Friend WithEvents FinanceGrid As FinanceInfoGridReservation

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ReservationDS = New ReservationDS
        Me.SalesClientTable = New System.Data.DataTable("SalesClient")
        Me.ReservationDA = New System.Data.SqlClient.SqlDataAdapter
        Me.ResDetDA = New System.Data.SqlClient.SqlDataAdapter
        Me.ResDetContDA = New System.Data.SqlClient.SqlDataAdapter
        Me.ResTurnDA = New System.Data.SqlClient.SqlDataAdapter
        Me.ResPassDA = New System.Data.SqlClient.SqlDataAdapter
        Me.ResPassTurnDA = New System.Data.SqlClient.SqlDataAdapter
        Me.ReservationDetailContView = New System.Data.DataView
        Me.ResDetEmptyView = New System.Data.DataView
        Me.HeaderPNL = New System.Windows.Forms.Panel
        Me.ResTAB = New System.Windows.Forms.TabControl
        Me.L_res_Number = New System.Windows.Forms.Label
        Me.res_Number = New System.Windows.Forms.TextBox
        Me.L_res_PositionNumber = New System.Windows.Forms.Label
        Me.res_PositionNumber = New System.Windows.Forms.TextBox
        Me.L_res_BookingDate = New System.Windows.Forms.Label
        Me.res_BookingDate = New C1.Win.C1Input.C1DateEdit
        Me.L_res_client_TechId_Sales = New System.Windows.Forms.Label
        Me.res_client_TechId_Sales = New System.Windows.Forms.ComboBox
        Me.L_res_client_TechId_TourOperator = New System.Windows.Forms.Label
        Me.res_client_TechId_TourOperator = New System.Windows.Forms.ComboBox
        Me.L_res_program_UniId = New System.Windows.Forms.Label
        Me.res_program_UniId = New System.Windows.Forms.ComboBox
        Me.L_res_curr_UniId = New System.Windows.Forms.Label
        Me.res_curr_UniId = New System.Windows.Forms.ComboBox
        Me.L_res_Price = New System.Windows.Forms.Label
        Me.res_Price = New System.Windows.Forms.TextBox
        Me.L_res_DateFrom = New System.Windows.Forms.Label
        Me.res_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.L_res_DateTo = New System.Windows.Forms.Label
        Me.res_DateTo = New C1.Win.C1Input.C1DateEdit
        Me.L_res_Adult = New System.Windows.Forms.Label
        Me.res_Adult = New System.Windows.Forms.TextBox
        Me.L_res_Child = New System.Windows.Forms.Label
        Me.res_Child = New System.Windows.Forms.TextBox
        Me.L_res_Infant = New System.Windows.Forms.Label
        Me.res_Infant = New System.Windows.Forms.TextBox
        Me.L_res_ClientName = New System.Windows.Forms.Label
        Me.res_ClientName = New System.Windows.Forms.TextBox
        Me.L_res_Comment = New System.Windows.Forms.Label
        Me.res_Comment = New System.Windows.Forms.TextBox
        Me.res_StornoInsurance = New System.Windows.Forms.CheckBox
        Me.ServiceBTN = New System.Windows.Forms.Button
        Me.ResDetBTN = New System.Windows.Forms.Button
        Me.SeatingBTN = New System.Windows.Forms.Button
        Me.FacultativeBTN = New System.Windows.Forms.Button
        Me.BirthDateBTN = New System.Windows.Forms.Button
        Me.PaymentBTN = New System.Windows.Forms.Button
        Me.InsuranceBTN = New System.Windows.Forms.Button
        Me.StornoBTN = New System.Windows.Forms.Button
        Me.VoucherBTN = New System.Windows.Forms.Button
        Me.DetailPage = New System.Windows.Forms.TabPage
        Me.ResDetGrid = New System.Windows.Forms.DataGrid
        Me.ResDetGridStyle = New System.Windows.Forms.DataGridTableStyle
        Me.ResDetGrid_resdet_Name = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ResDetGrid_resdet_DateFrom = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ResDetGrid_resdet_DateTo = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ResDetGrid_resdet_Person = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ResDetGrid_resdet_Amount = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ResDetGrid_resdet_PriceGross = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ResDetGrid_resdet_PriceSum = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PassengerPage = New System.Windows.Forms.TabPage
        Me.PassengerGrid = New System.Windows.Forms.DataGrid
        Me.PassengerGridStyle = New System.Windows.Forms.DataGridTableStyle
        Me.PassengerGrid_respass_Name = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PassengerGrid_respass_DateOfBirth = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PassengerGrid_respass_Main = New System.Windows.Forms.DataGridBoolColumn
        Me.PassengerGrid_respass_Child = New System.Windows.Forms.DataGridBoolColumn
        Me.TurnPage = New System.Windows.Forms.TabPage
        Me.TurnGrid = New System.Windows.Forms.DataGrid
        Me.TurnGridStyle = New System.Windows.Forms.DataGridTableStyle
        Me.TurnGrid_resturn_Name = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TurnGrid_resturn_DateFrom = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TurnGrid_resturn_DateTo = New System.Windows.Forms.DataGridTextBoxColumn
        Me.FinancePage = New System.Windows.Forms.TabPage
        Me.FinanceGrid = New FinanceInfoGridReservation
        Me.HeaderPNL.SuspendLayout()
        Me.ResTAB.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.ReservationDS.istReservation
        '
        'ReservationDetailContView
        '
        Me.ReservationDetailContView.Table = Me.ReservationDS.istReservationDetailCont
        '
        'ResDetEmptyView
        '
        Me.ResDetEmptyView.Table = Me.ReservationDS.istReservationDetail
        Me.ResDetEmptyView.RowStateFilter = System.Data.DataViewRowState.None
        Me.ResDetEmptyView.AllowNew = False
        '
        'SalesClientTable
        '
        Me.SalesClientTable.Columns.Add("client_TechId", GetType(Integer))
        Me.SalesClientTable.Columns.Add("client_Name", GetType(String))
        Me.SalesClientTable.Columns.Add("client_country_UniId", GetType(Integer))
        '
        'L_res_Number
        '
        Me.L_res_Number.Location = New System.Drawing.Point(10, 10)
        Me.L_res_Number.Name = "L_res_Number"
        Me.L_res_Number.Size = New System.Drawing.Size(120, 16)
        Me.L_res_Number.Text = "Foglalásszám"
        '
        'res_Number
        '
        Me.res_Number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "res_Number"))
        Me.res_Number.Location = New System.Drawing.Point(10, 27)
        Me.res_Number.Name = "res_Number"
        Me.res_Number.Size = New System.Drawing.Size(120, 21)
        Me.res_Number.TabIndex = 0
        Me.res_Number.Tag = "SEARCH"
        Me.res_Number.ReadOnly = True
        '
        'L_res_PositionNumber
        '
        Me.L_res_PositionNumber.Location = New System.Drawing.Point(140, 10)
        Me.L_res_PositionNumber.Name = "L_res_PositionNumber"
        Me.L_res_PositionNumber.Size = New System.Drawing.Size(200, 16)
        Me.L_res_PositionNumber.Text = "Pozíciószám"
        '
        'res_PositionNumber
        '
        Me.res_PositionNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "res_PositionNumber"))
        Me.res_PositionNumber.Location = New System.Drawing.Point(140, 27)
        Me.res_PositionNumber.Name = "res_PositionNumber"
        Me.res_PositionNumber.Size = New System.Drawing.Size(200, 21)
        Me.res_PositionNumber.TabIndex = 1
        Me.res_PositionNumber.Tag = "SEARCH INPUT"
        '
        'L_res_BookingDate
        '
        Me.L_res_BookingDate.Location = New System.Drawing.Point(350, 10)
        Me.L_res_BookingDate.Name = "L_res_BookingDate"
        Me.L_res_BookingDate.Size = New System.Drawing.Size(120, 16)
        Me.L_res_BookingDate.Text = "Foglalás dátuma"
        '
        'res_BookingDate
        '
        Me.res_BookingDate.EmptyAsNull = True
        Me.res_BookingDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.res_BookingDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "res_BookingDate"))
        Me.res_BookingDate.Location = New System.Drawing.Point(350, 27)
        Me.res_BookingDate.Name = "res_BookingDate"
        Me.res_BookingDate.Size = New System.Drawing.Size(120, 21)
        Me.res_BookingDate.TabIndex = 2
        Me.res_BookingDate.Tag = "INPUT"
        '
        'L_res_client_TechId_Sales
        '
        Me.L_res_client_TechId_Sales.Location = New System.Drawing.Point(480, 10)
        Me.L_res_client_TechId_Sales.Name = "L_res_client_TechId_Sales"
        Me.L_res_client_TechId_Sales.Size = New System.Drawing.Size(260, 16)
        Me.L_res_client_TechId_Sales.Text = "Ügyfél (partner)"
        '
        'res_client_TechId_Sales
        '
        Me.res_client_TechId_Sales.DataSource = Me.SalesClientTable
        Me.res_client_TechId_Sales.DisplayMember = "client_Name"
        Me.res_client_TechId_Sales.ValueMember = "client_TechId"
        Me.res_client_TechId_Sales.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.res_client_TechId_Sales.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "res_client_TechId_Sales"))
        Me.res_client_TechId_Sales.Location = New System.Drawing.Point(480, 27)
        Me.res_client_TechId_Sales.Name = "res_client_TechId_Sales"
        Me.res_client_TechId_Sales.Size = New System.Drawing.Size(260, 21)
        Me.res_client_TechId_Sales.TabIndex = 3
        Me.res_client_TechId_Sales.Tag = "INPUT"
        '
        'L_res_client_TechId_TourOperator
        '
        Me.L_res_client_TechId_TourOperator.Location = New System.Drawing.Point(10, 55)
        Me.L_res_client_TechId_TourOperator.Name = "L_res_client_TechId_TourOperator"
        Me.L_res_client_TechId_TourOperator.Size = New System.Drawing.Size(260, 16)
        Me.L_res_client_TechId_TourOperator.Text = "Utazásszervező"
        '
        'res_client_TechId_TourOperator
        '
        Me.res_client_TechId_TourOperator.DataSource = Me.ReservationDS.istClient
        Me.res_client_TechId_TourOperator.DisplayMember = "client_Name"
        Me.res_client_TechId_TourOperator.ValueMember = "client_TechId"
        Me.res_client_TechId_TourOperator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.res_client_TechId_TourOperator.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "res_client_TechId_TourOperator"))
        Me.res_client_TechId_TourOperator.Location = New System.Drawing.Point(10, 72)
        Me.res_client_TechId_TourOperator.Name = "res_client_TechId_TourOperator"
        Me.res_client_TechId_TourOperator.Size = New System.Drawing.Size(260, 21)
        Me.res_client_TechId_TourOperator.TabIndex = 4
        Me.res_client_TechId_TourOperator.Tag = "INPUT"
        '
        'L_res_program_UniId
        '
        Me.L_res_program_UniId.Location = New System.Drawing.Point(280, 55)
        Me.L_res_program_UniId.Name = "L_res_program_UniId"
        Me.L_res_program_UniId.Size = New System.Drawing.Size(260, 16)
        Me.L_res_program_UniId.Text = "Program"
        '
        'res_program_UniId
        '
        Me.res_program_UniId.DataSource = Me.ReservationDS.istProgram
        Me.res_program_UniId.DisplayMember = "prog_Name"
        Me.res_program_UniId.ValueMember = "prog_UniId"
        Me.res_program_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.res_program_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "res_program_UniId"))
        Me.res_program_UniId.Location = New System.Drawing.Point(280, 72)
        Me.res_program_UniId.Name = "res_program_UniId"
        Me.res_program_UniId.Size = New System.Drawing.Size(260, 21)
        Me.res_program_UniId.TabIndex = 5
        Me.res_program_UniId.Tag = "INPUT"
        '
        'L_res_curr_UniId
        '
        Me.L_res_curr_UniId.Location = New System.Drawing.Point(550, 55)
        Me.L_res_curr_UniId.Name = "L_res_curr_UniId"
        Me.L_res_curr_UniId.Size = New System.Drawing.Size(90, 16)
        Me.L_res_curr_UniId.Text = "Pénznem"
        '
        'res_curr_UniId
        '
        Me.res_curr_UniId.DataSource = Me.ReservationDS.istCurrency
        Me.res_curr_UniId.DisplayMember = "curr_Name"
        Me.res_curr_UniId.ValueMember = "curr_UniId"
        Me.res_curr_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.res_curr_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "res_curr_UniId"))
        Me.res_curr_UniId.Location = New System.Drawing.Point(550, 72)
        Me.res_curr_UniId.Name = "res_curr_UniId"
        Me.res_curr_UniId.Size = New System.Drawing.Size(90, 21)
        Me.res_curr_UniId.TabIndex = 6
        Me.res_curr_UniId.Tag = "INPUT"
        '
        'L_res_Price
        '
        Me.L_res_Price.Location = New System.Drawing.Point(650, 55)
        Me.L_res_Price.Name = "L_res_Price"
        Me.L_res_Price.Size = New System.Drawing.Size(90, 16)
        Me.L_res_Price.Text = "Ár"
        '
        'res_Price
        '
        Me.res_Price.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "res_Price"))
        Me.res_Price.Location = New System.Drawing.Point(650, 72)
        Me.res_Price.Name = "res_Price"
        Me.res_Price.Size = New System.Drawing.Size(90, 21)
        Me.res_Price.TabIndex = 7
        Me.res_Price.Tag = ""
        Me.res_Price.ReadOnly = True
        '
        'L_res_DateFrom
        '
        Me.L_res_DateFrom.Location = New System.Drawing.Point(10, 100)
        Me.L_res_DateFrom.Name = "L_res_DateFrom"
        Me.L_res_DateFrom.Size = New System.Drawing.Size(120, 16)
        Me.L_res_DateFrom.Text = "Utazás kezdete"
        '
        'res_DateFrom
        '
        Me.res_DateFrom.EmptyAsNull = True
        Me.res_DateFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.res_DateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "res_DateFrom"))
        Me.res_DateFrom.Location = New System.Drawing.Point(10, 117)
        Me.res_DateFrom.Name = "res_DateFrom"
        Me.res_DateFrom.Size = New System.Drawing.Size(120, 21)
        Me.res_DateFrom.TabIndex = 8
        Me.res_DateFrom.Tag = "INPUT"
        '
        'L_res_DateTo
        '
        Me.L_res_DateTo.Location = New System.Drawing.Point(140, 100)
        Me.L_res_DateTo.Name = "L_res_DateTo"
        Me.L_res_DateTo.Size = New System.Drawing.Size(120, 16)
        Me.L_res_DateTo.Text = "Utazás vége"
        '
        'res_DateTo
        '
        Me.res_DateTo.EmptyAsNull = True
        Me.res_DateTo.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.res_DateTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "res_DateTo"))
        Me.res_DateTo.Location = New System.Drawing.Point(140, 117)
        Me.res_DateTo.Name = "res_DateTo"
        Me.res_DateTo.Size = New System.Drawing.Size(120, 21)
        Me.res_DateTo.TabIndex = 9
        Me.res_DateTo.Tag = "INPUT"
        '
        'L_res_Adult
        '
        Me.L_res_Adult.Location = New System.Drawing.Point(270, 100)
        Me.L_res_Adult.Name = "L_res_Adult"
        Me.L_res_Adult.Size = New System.Drawing.Size(60, 16)
        Me.L_res_Adult.Text = "Felnőtt"
        '
        'res_Adult
        '
        Me.res_Adult.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "res_Adult"))
        Me.res_Adult.Location = New System.Drawing.Point(270, 117)
        Me.res_Adult.Name = "res_Adult"
        Me.res_Adult.Size = New System.Drawing.Size(60, 21)
        Me.res_Adult.TabIndex = 10
        Me.res_Adult.Tag = "INPUT"
        '
        'L_res_Child
        '
        Me.L_res_Child.Location = New System.Drawing.Point(340, 100)
        Me.L_res_Child.Name = "L_res_Child"
        Me.L_res_Child.Size = New System.Drawing.Size(60, 16)
        Me.L_res_Child.Text = "Gyerek"
        '
        'res_Child
        '
        Me.res_Child.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "res_Child"))
        Me.res_Child.Location = New System.Drawing.Point(340, 117)
        Me.res_Child.Name = "res_Child"
        Me.res_Child.Size = New System.Drawing.Size(60, 21)
        Me.res_Child.TabIndex = 11
        Me.res_Child.Tag = "INPUT"
        '
        'L_res_Infant
        '
        Me.L_res_Infant.Location = New System.Drawing.Point(410, 100)
        Me.L_res_Infant.Name = "L_res_Infant"
        Me.L_res_Infant.Size = New System.Drawing.Size(60, 16)
        Me.L_res_Infant.Text = "Csecsemő"
        '
        'res_Infant
        '
        Me.res_Infant.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "res_Infant"))
        Me.res_Infant.Location = New System.Drawing.Point(410, 117)
        Me.res_Infant.Name = "res_Infant"
        Me.res_Infant.Size = New System.Drawing.Size(60, 21)
        Me.res_Infant.TabIndex = 12
        Me.res_Infant.Tag = "INPUT"
        '
        'L_res_ClientName
        '
        Me.L_res_ClientName.Location = New System.Drawing.Point(480, 100)
        Me.L_res_ClientName.Name = "L_res_ClientName"
        Me.L_res_ClientName.Size = New System.Drawing.Size(260, 16)
        Me.L_res_ClientName.Text = "Ügyfél neve"
        '
        'res_ClientName
        '
        Me.res_ClientName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "res_ClientName"))
        Me.res_ClientName.Location = New System.Drawing.Point(480, 117)
        Me.res_ClientName.Name = "res_ClientName"
        Me.res_ClientName.Size = New System.Drawing.Size(260, 21)
        Me.res_ClientName.TabIndex = 13
        Me.res_ClientName.Tag = "SEARCH INPUT"
        '
        'L_res_Comment
        '
        Me.L_res_Comment.Location = New System.Drawing.Point(10, 145)
        Me.L_res_Comment.Name = "L_res_Comment"
        Me.L_res_Comment.Size = New System.Drawing.Size(730, 16)
        Me.L_res_Comment.Text = "Megjegyzés"
        '
        'res_Comment
        '
        Me.res_Comment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "res_Comment"))
        Me.res_Comment.Location = New System.Drawing.Point(10, 162)
        Me.res_Comment.Name = "res_Comment"
        Me.res_Comment.Size = New System.Drawing.Size(570, 21)
        Me.res_Comment.TabIndex = 14
        Me.res_Comment.Tag = "INPUT"
        '
        'res_StornoInsurance
        '
        Me.res_StornoInsurance.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "res_StornoInsurance"))
        Me.res_StornoInsurance.Location = New System.Drawing.Point(590, 162)
        Me.res_StornoInsurance.Name = "res_StornoInsurance"
        Me.res_StornoInsurance.Size = New System.Drawing.Size(150, 21)
        Me.res_StornoInsurance.TabIndex = 14
        Me.res_StornoInsurance.Tag = "INPUT"
        Me.res_StornoInsurance.Text = "Útlemondási biztosítás"
        '
        'ServiceBTN
        '
        Me.ServiceBTN.Location = New System.Drawing.Point(10, 190)
        Me.ServiceBTN.Name = "ServiceBTN"
        Me.ServiceBTN.Size = New System.Drawing.Size(80, 24)
        Me.ServiceBTN.TabIndex = 15
        Me.ServiceBTN.Text = "Szolgáltatások"
        '
        'ResDetBTN
        '
        Me.ResDetBTN.Location = New System.Drawing.Point(92, 190)
        Me.ResDetBTN.Name = "ResDetBTN"
        Me.ResDetBTN.Size = New System.Drawing.Size(80, 24)
        Me.ResDetBTN.TabIndex = 16
        Me.ResDetBTN.Text = "Tétel módosítása"
        '
        'SeatingBTN
        '
        Me.SeatingBTN.Location = New System.Drawing.Point(174, 190)
        Me.SeatingBTN.Name = "SeatingBTN"
        Me.SeatingBTN.Size = New System.Drawing.Size(80, 24)
        Me.SeatingBTN.TabIndex = 17
        Me.SeatingBTN.Text = "Ülésrend"
        '
        'FacultativeBTN
        '
        Me.FacultativeBTN.Location = New System.Drawing.Point(256, 190)
        Me.FacultativeBTN.Name = "FacultativeBTN"
        Me.FacultativeBTN.Size = New System.Drawing.Size(80, 24)
        Me.FacultativeBTN.TabIndex = 18
        Me.FacultativeBTN.Text = "Fakultatív program"
        '
        'BirthDateBTN
        '
        Me.BirthDateBTN.Location = New System.Drawing.Point(338, 190)
        Me.BirthDateBTN.Name = "BirthDateBTN"
        Me.BirthDateBTN.Size = New System.Drawing.Size(80, 24)
        Me.BirthDateBTN.TabIndex = 19
        Me.BirthDateBTN.Text = "Születési dátumok"
        '
        'PaymentBTN
        '
        Me.PaymentBTN.Location = New System.Drawing.Point(420, 190)
        Me.PaymentBTN.Name = "PaymentBTN"
        Me.PaymentBTN.Size = New System.Drawing.Size(80, 24)
        Me.PaymentBTN.TabIndex = 20
        Me.PaymentBTN.Text = "Befizetés"
        '
        'InsuranceBTN
        '
        Me.InsuranceBTN.Location = New System.Drawing.Point(502, 190)
        Me.InsuranceBTN.Name = "InsuranceBTN"
        Me.InsuranceBTN.Size = New System.Drawing.Size(80, 24)
        Me.InsuranceBTN.TabIndex = 21
        Me.InsuranceBTN.Text = "Biztosítás"
        '
        'StornoBTN
        '
        Me.StornoBTN.Location = New System.Drawing.Point(584, 190)
        Me.StornoBTN.Name = "StornoBTN"
        Me.StornoBTN.Size = New System.Drawing.Size(80, 24)
        Me.StornoBTN.TabIndex = 22
        Me.StornoBTN.Text = "Lemondás"
        '
        'VoucherBTN
        '
        Me.VoucherBTN.Location = New System.Drawing.Point(666, 190)
        Me.VoucherBTN.Name = "VoucherBTN"
        Me.VoucherBTN.Size = New System.Drawing.Size(80, 24)
        Me.VoucherBTN.TabIndex = 23
        Me.VoucherBTN.Text = "Voucher"
        '
        'ResDetGrid_resdet_Name
        '
        Me.ResDetGrid_resdet_Name.HeaderText = "Megnevezés"
        Me.ResDetGrid_resdet_Name.MappingName = "resdet_Name"
        Me.ResDetGrid_resdet_Name.Width = 200
        '
        'ResDetGrid_resdet_DateFrom
        '
        Me.ResDetGrid_resdet_DateFrom.Format = "yyyy.MM.dd"
        Me.ResDetGrid_resdet_DateFrom.HeaderText = "Kezdete"
        Me.ResDetGrid_resdet_DateFrom.MappingName = "resdet_DateFrom"
        Me.ResDetGrid_resdet_DateFrom.Width = 80
        '
        'ResDetGrid_resdet_DateTo
        '
        Me.ResDetGrid_resdet_DateTo.Format = "yyyy.MM.dd"
        Me.ResDetGrid_resdet_DateTo.HeaderText = "Vége"
        Me.ResDetGrid_resdet_DateTo.MappingName = "resdet_DateTo"
        Me.ResDetGrid_resdet_DateTo.Width = 80
        '
        'ResDetGrid_resdet_Person
        '
        Me.ResDetGrid_resdet_Person.HeaderText = "Fő"
        Me.ResDetGrid_resdet_Person.MappingName = "resdet_Person"
        Me.ResDetGrid_resdet_Person.Width = 40
        '
        'ResDetGrid_resdet_Amount
        '
        Me.ResDetGrid_resdet_Amount.HeaderText = "Egység"
        Me.ResDetGrid_resdet_Amount.MappingName = "resdet_Amount"
        Me.ResDetGrid_resdet_Amount.Width = 50
        '
        'ResDetGrid_resdet_PriceGross
        '
        Me.ResDetGrid_resdet_PriceGross.HeaderText = "Egységár"
        Me.ResDetGrid_resdet_PriceGross.MappingName = "resdet_PriceGross"
        Me.ResDetGrid_resdet_PriceGross.Width = 80
        '
        'ResDetGrid_resdet_PriceSum
        '
        Me.ResDetGrid_resdet_PriceSum.HeaderText = "Összesen"
        Me.ResDetGrid_resdet_PriceSum.MappingName = "resdet_PriceSum"
        Me.ResDetGrid_resdet_PriceSum.Width = 90
        '
        'ResDetGridStyle
        '
        Me.ResDetGridStyle.DataGrid = Me.ResDetGrid
        Me.ResDetGridStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.ResDetGrid_resdet_Name, Me.ResDetGrid_resdet_DateFrom, Me.ResDetGrid_resdet_DateTo, Me.ResDetGrid_resdet_Person, Me.ResDetGrid_resdet_Amount, Me.ResDetGrid_resdet_PriceGross, Me.ResDetGrid_resdet_PriceSum})
        Me.ResDetGridStyle.MappingName = "istReservationDetail"
        '
        'ResDetGrid
        '
        Me.ResDetGrid.DataMember = ""
        Me.ResDetGrid.DataSource = Me.ResDetEmptyView
        Me.ResDetGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResDetGrid.Name = "ResDetGrid"
        Me.ResDetGrid.ReadOnly = True
        Me.ResDetGrid.Tag = ""
        Me.ResDetGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.ResDetGridStyle})
        '
        'DetailPage
        '
        Me.DetailPage.Controls.Add(Me.ResDetGrid)
        Me.DetailPage.Name = "DetailPage"
        Me.DetailPage.Text = "Szolgáltatások"
        '
        'PassengerGrid_respass_Name
        '
        Me.PassengerGrid_respass_Name.HeaderText = "Név"
        Me.PassengerGrid_respass_Name.MappingName = "respass_Name"
        Me.PassengerGrid_respass_Name.NullText = ""
        Me.PassengerGrid_respass_Name.Width = 220
        '
        'PassengerGrid_respass_DateOfBirth
        '
        Me.PassengerGrid_respass_DateOfBirth.Format = "yyyy.MM.dd"
        Me.PassengerGrid_respass_DateOfBirth.HeaderText = "Születési dátum"
        Me.PassengerGrid_respass_DateOfBirth.MappingName = "respass_DateOfBirth"
        Me.PassengerGrid_respass_DateOfBirth.NullText = ""
        Me.PassengerGrid_respass_DateOfBirth.Width = 110
        '
        'PassengerGrid_respass_Main
        '
        Me.PassengerGrid_respass_Main.AllowNull = False
        Me.PassengerGrid_respass_Main.HeaderText = "Főutas"
        Me.PassengerGrid_respass_Main.MappingName = "respass_Main"
        Me.PassengerGrid_respass_Main.Width = 50
        '
        'PassengerGrid_respass_Child
        '
        Me.PassengerGrid_respass_Child.AllowNull = False
        Me.PassengerGrid_respass_Child.HeaderText = "Gyerek"
        Me.PassengerGrid_respass_Child.MappingName = "respass_Child"
        Me.PassengerGrid_respass_Child.Width = 50
        '
        'PassengerGridStyle
        '
        Me.PassengerGridStyle.DataGrid = Me.PassengerGrid
        Me.PassengerGridStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.PassengerGrid_respass_Name, Me.PassengerGrid_respass_DateOfBirth, Me.PassengerGrid_respass_Main, Me.PassengerGrid_respass_Child})
        Me.PassengerGridStyle.MappingName = "istReservationPassenger"
        '
        'PassengerGrid
        '
        Me.PassengerGrid.DataMember = ""
        Me.PassengerGrid.DataSource = Me.ReservationDS.istReservationPassenger
        Me.PassengerGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PassengerGrid.Name = "PassengerGrid"
        Me.PassengerGrid.ReadOnly = False
        Me.PassengerGrid.Tag = "INPUT"
        Me.PassengerGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.PassengerGridStyle})
        '
        'PassengerPage
        '
        Me.PassengerPage.Controls.Add(Me.PassengerGrid)
        Me.PassengerPage.Name = "PassengerPage"
        Me.PassengerPage.Text = "Utasok"
        '
        'TurnGrid_resturn_Name
        '
        Me.TurnGrid_resturn_Name.HeaderText = "Turnus"
        Me.TurnGrid_resturn_Name.MappingName = "resturn_Name"
        Me.TurnGrid_resturn_Name.NullText = ""
        Me.TurnGrid_resturn_Name.Width = 200
        '
        'TurnGrid_resturn_DateFrom
        '
        Me.TurnGrid_resturn_DateFrom.Format = "yyyy.MM.dd"
        Me.TurnGrid_resturn_DateFrom.HeaderText = "Kezdete"
        Me.TurnGrid_resturn_DateFrom.MappingName = "resturn_DateFrom"
        Me.TurnGrid_resturn_DateFrom.NullText = ""
        Me.TurnGrid_resturn_DateFrom.Width = 100
        '
        'TurnGrid_resturn_DateTo
        '
        Me.TurnGrid_resturn_DateTo.Format = "yyyy.MM.dd"
        Me.TurnGrid_resturn_DateTo.HeaderText = "Vége"
        Me.TurnGrid_resturn_DateTo.MappingName = "resturn_DateTo"
        Me.TurnGrid_resturn_DateTo.NullText = ""
        Me.TurnGrid_resturn_DateTo.Width = 100
        '
        'TurnGridStyle
        '
        Me.TurnGridStyle.DataGrid = Me.TurnGrid
        Me.TurnGridStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.TurnGrid_resturn_Name, Me.TurnGrid_resturn_DateFrom, Me.TurnGrid_resturn_DateTo})
        Me.TurnGridStyle.MappingName = "istReservationTurn"
        '
        'TurnGrid
        '
        Me.TurnGrid.DataMember = ""
        Me.TurnGrid.DataSource = Me.ReservationDS.istReservationTurn
        Me.TurnGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TurnGrid.Name = "TurnGrid"
        Me.TurnGrid.ReadOnly = False
        Me.TurnGrid.Tag = "INPUT"
        Me.TurnGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.TurnGridStyle})
        '
        'TurnPage
        '
        Me.TurnPage.Controls.Add(Me.TurnGrid)
        Me.TurnPage.Name = "TurnPage"
        Me.TurnPage.Text = "Turnusok"
        '
        'FinanceGrid
        '
        Me.FinanceGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FinanceGrid.Name = "FinanceGrid"
        '
        'FinancePage
        '
        Me.FinancePage.Controls.Add(Me.FinanceGrid)
        Me.FinancePage.Name = "FinancePage"
        Me.FinancePage.Text = "Pénzügy"
        '
        'HeaderPNL
        '
        Me.HeaderPNL.Controls.Add(Me.L_res_Number)
        Me.HeaderPNL.Controls.Add(Me.res_Number)
        Me.HeaderPNL.Controls.Add(Me.L_res_PositionNumber)
        Me.HeaderPNL.Controls.Add(Me.res_PositionNumber)
        Me.HeaderPNL.Controls.Add(Me.L_res_BookingDate)
        Me.HeaderPNL.Controls.Add(Me.res_BookingDate)
        Me.HeaderPNL.Controls.Add(Me.L_res_client_TechId_Sales)
        Me.HeaderPNL.Controls.Add(Me.res_client_TechId_Sales)
        Me.HeaderPNL.Controls.Add(Me.L_res_client_TechId_TourOperator)
        Me.HeaderPNL.Controls.Add(Me.res_client_TechId_TourOperator)
        Me.HeaderPNL.Controls.Add(Me.L_res_program_UniId)
        Me.HeaderPNL.Controls.Add(Me.res_program_UniId)
        Me.HeaderPNL.Controls.Add(Me.L_res_curr_UniId)
        Me.HeaderPNL.Controls.Add(Me.res_curr_UniId)
        Me.HeaderPNL.Controls.Add(Me.L_res_Price)
        Me.HeaderPNL.Controls.Add(Me.res_Price)
        Me.HeaderPNL.Controls.Add(Me.L_res_DateFrom)
        Me.HeaderPNL.Controls.Add(Me.res_DateFrom)
        Me.HeaderPNL.Controls.Add(Me.L_res_DateTo)
        Me.HeaderPNL.Controls.Add(Me.res_DateTo)
        Me.HeaderPNL.Controls.Add(Me.L_res_Adult)
        Me.HeaderPNL.Controls.Add(Me.res_Adult)
        Me.HeaderPNL.Controls.Add(Me.L_res_Child)
        Me.HeaderPNL.Controls.Add(Me.res_Child)
        Me.HeaderPNL.Controls.Add(Me.L_res_Infant)
        Me.HeaderPNL.Controls.Add(Me.res_Infant)
        Me.HeaderPNL.Controls.Add(Me.L_res_ClientName)
        Me.HeaderPNL.Controls.Add(Me.res_ClientName)
        Me.HeaderPNL.Controls.Add(Me.L_res_Comment)
        Me.HeaderPNL.Controls.Add(Me.res_Comment)
        Me.HeaderPNL.Controls.Add(Me.res_StornoInsurance)
        Me.HeaderPNL.Controls.Add(Me.ServiceBTN)
        Me.HeaderPNL.Controls.Add(Me.ResDetBTN)
        Me.HeaderPNL.Controls.Add(Me.SeatingBTN)
        Me.HeaderPNL.Controls.Add(Me.FacultativeBTN)
        Me.HeaderPNL.Controls.Add(Me.BirthDateBTN)
        Me.HeaderPNL.Controls.Add(Me.PaymentBTN)
        Me.HeaderPNL.Controls.Add(Me.InsuranceBTN)
        Me.HeaderPNL.Controls.Add(Me.StornoBTN)
        Me.HeaderPNL.Controls.Add(Me.VoucherBTN)
        Me.HeaderPNL.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPNL.Name = "HeaderPNL"
        Me.HeaderPNL.Size = New System.Drawing.Size(760, 222)
        '
        'ResTAB
        '
        Me.ResTAB.Controls.Add(Me.DetailPage)
        Me.ResTAB.Controls.Add(Me.PassengerPage)
        Me.ResTAB.Controls.Add(Me.TurnPage)
        Me.ResTAB.Controls.Add(Me.FinancePage)
        Me.ResTAB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResTAB.Name = "ResTAB"
        '
        'daldelorReservation
        '
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.ResTAB)
        Me.Controls.Add(Me.HeaderPNL)
        Me.Name = "daldelorReservation"
        Me.Text = "Foglalás"
        Me.HeaderPNL.ResumeLayout(False)
        Me.ResTAB.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
