#Region "Imports"
Imports System.Data.SqlClient
#End Region


Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorFapadTicket))
        Me.FapadTicketDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.FapadTicketDS1 = New FapadTicketDS
        Me.FapadTicketFareDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.FapadTicketPassengerDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand3 = New System.Data.SqlClient.SqlCommand
        Me.FapadTicketSegmentDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand4 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand4 = New System.Data.SqlClient.SqlCommand
        Me.Label1 = New System.Windows.Forms.Label
        Me.c_fp_Reference = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.fp_paymode_UniId = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.fp_TrId = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.fp_Auth = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.fp_Approve = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.fp_airline_UniId = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.fp_BookDate = New C1.Win.C1Input.C1DateEdit
        Me.fp_curr_UniId = New System.Windows.Forms.ComboBox
        Me.GTotalCurrView = New System.Data.DataView
        Me.fp_curr_UniId_Foreign = New System.Windows.Forms.ComboBox
        Me.ForeignCurrView = New System.Data.DataView
        Me.fp_ForeignGTotal = New C1.Win.C1Input.C1TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.fp_ServiceFee = New C1.Win.C1Input.C1TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.fp_TAX = New C1.Win.C1Input.C1TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.fp_GTotal = New C1.Win.C1Input.C1TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.fp_NotInvoice = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.fp_Route = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.fp_Comment = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.fp_Segments = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.fp_ImportDate = New C1.Win.C1Input.C1DateEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.c_fp_RecordLocator = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.c_fp_LCC = New System.Windows.Forms.TextBox
        Me.fp_Way = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.fp_LTKDay = New C1.Win.C1Input.C1DateEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.fp_office_TechId = New System.Windows.Forms.ComboBox
        Me.fp_ElectronicTicket = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.supp_MakeOutDate = New C1.Win.C1Input.C1DateEdit
        Me.Label53 = New System.Windows.Forms.Label
        Me.supp_Number = New System.Windows.Forms.TextBox
        Me.SupplierButton = New System.Windows.Forms.Button
        Me.inv_Number = New System.Windows.Forms.TextBox
        Me.InvoiceBTN = New System.Windows.Forms.Button
        Me.inv_MakeOutDate = New C1.Win.C1Input.C1DateEdit
        Me.Label52 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.fp_BookerEmail = New System.Windows.Forms.TextBox
        Me.fp_BookerFax = New System.Windows.Forms.TextBox
        Me.fp_BookerCell = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.fp_BookerPhone = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.fp_BookerAddress = New System.Windows.Forms.TextBox
        Me.fp_BookerCity = New System.Windows.Forms.TextBox
        Me.fp_BookerZip = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.fp_BookerName = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.fp_InvoiceFax = New System.Windows.Forms.TextBox
        Me.fp_InvoiceCell = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.fp_InvoicePhone = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.fp_InvoiceAddress = New System.Windows.Forms.TextBox
        Me.fp_InvoiceCity = New System.Windows.Forms.TextBox
        Me.fp_InvoiceZip = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.fp_InvoiceName = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.PassengerTabPage = New System.Windows.Forms.TabPage
        Me.fppass_PasspNation = New System.Windows.Forms.TextBox
        Me.PassengerView = New System.Data.DataView
        Me.Label44 = New System.Windows.Forms.Label
        Me.fppass_PasspCtry = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.fppass_PasspValid = New C1.Win.C1Input.C1DateEdit
        Me.fppass_PasspType = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.fppass_PasspNum = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.fppass_BirthDate = New C1.Win.C1Input.C1DateEdit
        Me.Label37 = New System.Windows.Forms.Label
        Me.ModifyPassengerBTN = New System.Windows.Forms.Button
        Me.AddNewPassengerBTN = New System.Windows.Forms.Button
        Me.SavePassengerBTN = New System.Windows.Forms.Button
        Me.fppass_mister_UniId = New System.Windows.Forms.ComboBox
        Me.fppass_Name = New System.Windows.Forms.TextBox
        Me.fppass_Type = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.PassengerGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn18 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label36 = New System.Windows.Forms.Label
        Me.DeletePassengerBTN = New System.Windows.Forms.Button
        Me.CancelPassengerBTN = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.FareTabPage = New System.Windows.Forms.TabPage
        Me.fpfare_ServiceFee = New C1.Win.C1Input.C1TextBox
        Me.FareView = New System.Data.DataView
        Me.fpfare_Total = New C1.Win.C1Input.C1TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.fpfare_TAX = New C1.Win.C1Input.C1TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.fpfare_DFare = New C1.Win.C1Input.C1TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.fpfare_BaseFare = New C1.Win.C1Input.C1TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.fpfare_Type = New System.Windows.Forms.ComboBox
        Me.ModifyFareBTN = New System.Windows.Forms.Button
        Me.AddNewFareBTN = New System.Windows.Forms.Button
        Me.SaveFareBTN = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.FareGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle4 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn14 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn15 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn16 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn17 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DeleteFareBTN = New System.Windows.Forms.Button
        Me.CancelFareBTN = New System.Windows.Forms.Button
        Me.fpfare_Num = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.SegmentTabPage = New System.Windows.Forms.TabPage
        Me.fpseg_ArrivalTerminal = New System.Windows.Forms.TextBox
        Me.SegmentView = New System.Data.DataView
        Me.fpseg_DepartureTerminal = New System.Windows.Forms.TextBox
        Me.fpseg_arrivalairport_UniId = New System.Windows.Forms.ComboBox
        Me.ArrivalAirportView = New System.Data.DataView
        Me.fpseg_departureairport_UniId = New System.Windows.Forms.ComboBox
        Me.DepartureAirportView = New System.Data.DataView
        Me.fpseg_ArrivalAirport = New System.Windows.Forms.ComboBox
        Me.fpseg_DepartureAirport = New System.Windows.Forms.ComboBox
        Me.fpseg_Plane = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.fpseg_Date = New C1.Win.C1Input.C1DateEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.fpseg_airline_UniId = New System.Windows.Forms.ComboBox
        Me.SegmentAirlineView = New System.Data.DataView
        Me.ModifyBTN = New System.Windows.Forms.Button
        Me.AddNewBTN = New System.Windows.Forms.Button
        Me.SaveBTN = New System.Windows.Forms.Button
        Me.fpseg_Class = New System.Windows.Forms.TextBox
        Me.SegmentsGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.DeleteBTN = New System.Windows.Forms.Button
        Me.CancelBTN = New System.Windows.Forms.Button
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTableStyle5 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn19 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn20 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn21 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn22 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.InvoicedTooBTN = New System.Windows.Forms.CheckBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FapadTicketDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fp_BookDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTotalCurrView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ForeignCurrView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fp_ForeignGTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fp_ServiceFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fp_TAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fp_GTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fp_ImportDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fp_LTKDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.supp_MakeOutDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.inv_MakeOutDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.PassengerTabPage.SuspendLayout()
        CType(Me.PassengerView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fppass_PasspValid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fppass_BirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PassengerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FareTabPage.SuspendLayout()
        CType(Me.fpfare_ServiceFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FareView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fpfare_Total, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fpfare_TAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fpfare_DFare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fpfare_BaseFare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FareGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SegmentTabPage.SuspendLayout()
        CType(Me.SegmentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArrivalAirportView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DepartureAirportView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fpseg_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegmentAirlineView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegmentsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.AllowNew = False
        Me.ParentView.Table = Me.FapadTicketDS1.isvFapadTicket
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'FapadTicketDA
        '
        Me.FapadTicketDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.FapadTicketDA.InsertCommand = Me.SqlInsertCommand1
        Me.FapadTicketDA.SelectCommand = Me.SqlSelectCommand1
        Me.FapadTicketDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istFapadTicket", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("fp_UniId", "fp_UniId"), New System.Data.Common.DataColumnMapping("fp_SysActive", "fp_SysActive"), New System.Data.Common.DataColumnMapping("fp_paymode_UniId", "fp_paymode_UniId"), New System.Data.Common.DataColumnMapping("fp_TrId", "fp_TrId"), New System.Data.Common.DataColumnMapping("fp_Auth", "fp_Auth"), New System.Data.Common.DataColumnMapping("fp_Approve", "fp_Approve"), New System.Data.Common.DataColumnMapping("fp_airline_UniId", "fp_airline_UniId"), New System.Data.Common.DataColumnMapping("fp_BookDate", "fp_BookDate"), New System.Data.Common.DataColumnMapping("fp_curr_UniId", "fp_curr_UniId"), New System.Data.Common.DataColumnMapping("fp_GTotal", "fp_GTotal"), New System.Data.Common.DataColumnMapping("fp_TAX", "fp_TAX"), New System.Data.Common.DataColumnMapping("fp_ServiceFee", "fp_ServiceFee"), New System.Data.Common.DataColumnMapping("fp_ForeignGTotal", "fp_ForeignGTotal"), New System.Data.Common.DataColumnMapping("fp_curr_UniId_Foreign", "fp_curr_UniId_Foreign"), New System.Data.Common.DataColumnMapping("fp_Route", "fp_Route"), New System.Data.Common.DataColumnMapping("fp_Comment", "fp_Comment"), New System.Data.Common.DataColumnMapping("fp_Segments", "fp_Segments"), New System.Data.Common.DataColumnMapping("fp_ImportDate", "fp_ImportDate"), New System.Data.Common.DataColumnMapping("fp_NotInvoice", "fp_NotInvoice"), New System.Data.Common.DataColumnMapping("fp_RecordLocator", "fp_RecordLocator"), New System.Data.Common.DataColumnMapping("fp_Reference", "fp_Reference"), New System.Data.Common.DataColumnMapping("fp_LCC", "fp_LCC"), New System.Data.Common.DataColumnMapping("fp_Way", "fp_Way"), New System.Data.Common.DataColumnMapping("fp_LTkDay", "fp_LTkDay"), New System.Data.Common.DataColumnMapping("fp_office_TechId", "fp_office_TechId"), New System.Data.Common.DataColumnMapping("fp_ElectronicTicket", "fp_ElectronicTicket"), New System.Data.Common.DataColumnMapping("fp_BookerName", "fp_BookerName"), New System.Data.Common.DataColumnMapping("fp_BookerZip", "fp_BookerZip"), New System.Data.Common.DataColumnMapping("fp_BookerCity", "fp_BookerCity"), New System.Data.Common.DataColumnMapping("fp_BookerAddress", "fp_BookerAddress"), New System.Data.Common.DataColumnMapping("fp_BookerPhone", "fp_BookerPhone"), New System.Data.Common.DataColumnMapping("fp_BookerCell", "fp_BookerCell"), New System.Data.Common.DataColumnMapping("fp_BookerFax", "fp_BookerFax"), New System.Data.Common.DataColumnMapping("fp_BookerEmail", "fp_BookerEmail"), New System.Data.Common.DataColumnMapping("fp_InvoiceName", "fp_InvoiceName"), New System.Data.Common.DataColumnMapping("fp_InvoiceZip", "fp_InvoiceZip"), New System.Data.Common.DataColumnMapping("fp_InvoiceCity", "fp_InvoiceCity"), New System.Data.Common.DataColumnMapping("fp_InvoiceAddress", "fp_InvoiceAddress"), New System.Data.Common.DataColumnMapping("fp_InvoicePhone", "fp_InvoicePhone"), New System.Data.Common.DataColumnMapping("fp_InvoiceCell", "fp_InvoiceCell"), New System.Data.Common.DataColumnMapping("fp_InvoiceFax", "fp_InvoiceFax"), New System.Data.Common.DataColumnMapping("fp_InvoiceBill", "fp_InvoiceBill")})})
        Me.FapadTicketDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istFapadTicketSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fp_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fp_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istFapadTicketSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_SysActive", System.Data.SqlDbType.Bit, 1, "fp_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_paymode_UniId", System.Data.SqlDbType.Int, 4, "fp_paymode_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_TrId", System.Data.SqlDbType.NVarChar, 30, "fp_TrId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Auth", System.Data.SqlDbType.NVarChar, 20, "fp_Auth"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Approve", System.Data.SqlDbType.NVarChar, 20, "fp_Approve"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_airline_UniId", System.Data.SqlDbType.Int, 4, "fp_airline_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookDate", System.Data.SqlDbType.DateTime, 8, "fp_BookDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_curr_UniId", System.Data.SqlDbType.Int, 4, "fp_curr_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_GTotal", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fp_GTotal", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_TAX", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fp_TAX", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_ServiceFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fp_ServiceFee", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_ForeignGTotal", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fp_ForeignGTotal", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_curr_UniId_Foreign", System.Data.SqlDbType.Int, 4, "fp_curr_UniId_Foreign"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Route", System.Data.SqlDbType.NVarChar, 200, "fp_Route"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Comment", System.Data.SqlDbType.NVarChar, 1000, "fp_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Segments", System.Data.SqlDbType.Int, 4, "fp_Segments"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_ImportDate", System.Data.SqlDbType.DateTime, 8, "fp_ImportDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_NotInvoice", System.Data.SqlDbType.Bit, 1, "fp_NotInvoice"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_RecordLocator", System.Data.SqlDbType.NVarChar, 20, "fp_RecordLocator"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Reference", System.Data.SqlDbType.NVarChar, 20, "fp_Reference"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_LCC", System.Data.SqlDbType.NVarChar, 20, "fp_LCC"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Way", System.Data.SqlDbType.Bit, 1, "fp_Way"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_LTkDay", System.Data.SqlDbType.DateTime, 8, "fp_LTkDay"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_office_TechId", System.Data.SqlDbType.Int, 4, "fp_office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_ElectronicTicket", System.Data.SqlDbType.Bit, 1, "fp_ElectronicTicket"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerName", System.Data.SqlDbType.NVarChar, 50, "fp_BookerName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerZip", System.Data.SqlDbType.NVarChar, 10, "fp_BookerZip"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerCity", System.Data.SqlDbType.NVarChar, 30, "fp_BookerCity"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerAddress", System.Data.SqlDbType.NVarChar, 50, "fp_BookerAddress"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerPhone", System.Data.SqlDbType.NVarChar, 20, "fp_BookerPhone"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerCell", System.Data.SqlDbType.NVarChar, 20, "fp_BookerCell"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerFax", System.Data.SqlDbType.NVarChar, 20, "fp_BookerFax"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerEmail", System.Data.SqlDbType.NVarChar, 30, "fp_BookerEmail"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceName", System.Data.SqlDbType.NVarChar, 50, "fp_InvoiceName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceZip", System.Data.SqlDbType.NVarChar, 10, "fp_InvoiceZip"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceCity", System.Data.SqlDbType.NVarChar, 30, "fp_InvoiceCity"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceAddress", System.Data.SqlDbType.NVarChar, 50, "fp_InvoiceAddress"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoicePhone", System.Data.SqlDbType.NVarChar, 20, "fp_InvoicePhone"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceCell", System.Data.SqlDbType.NVarChar, 20, "fp_InvoiceCell"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceFax", System.Data.SqlDbType.NVarChar, 20, "fp_InvoiceFax"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceBill", System.Data.SqlDbType.Bit, 1, "fp_InvoiceBill"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istFapadTicketSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@InvoicedToo", System.Data.SqlDbType.Bit, 1))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istFapadTicketSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_SysActive", System.Data.SqlDbType.Bit, 1, "fp_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_paymode_UniId", System.Data.SqlDbType.Int, 4, "fp_paymode_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_TrId", System.Data.SqlDbType.NVarChar, 30, "fp_TrId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Auth", System.Data.SqlDbType.NVarChar, 20, "fp_Auth"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Approve", System.Data.SqlDbType.NVarChar, 20, "fp_Approve"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_airline_UniId", System.Data.SqlDbType.Int, 4, "fp_airline_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookDate", System.Data.SqlDbType.DateTime, 8, "fp_BookDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_curr_UniId", System.Data.SqlDbType.Int, 4, "fp_curr_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_GTotal", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fp_GTotal", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_TAX", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fp_TAX", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_ServiceFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fp_ServiceFee", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_ForeignGTotal", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fp_ForeignGTotal", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_curr_UniId_Foreign", System.Data.SqlDbType.Int, 4, "fp_curr_UniId_Foreign"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Route", System.Data.SqlDbType.NVarChar, 200, "fp_Route"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Comment", System.Data.SqlDbType.NVarChar, 1000, "fp_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Segments", System.Data.SqlDbType.Int, 4, "fp_Segments"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_ImportDate", System.Data.SqlDbType.DateTime, 8, "fp_ImportDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_NotInvoice", System.Data.SqlDbType.Bit, 1, "fp_NotInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_RecordLocator", System.Data.SqlDbType.NVarChar, 20, "fp_RecordLocator"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Reference", System.Data.SqlDbType.NVarChar, 20, "fp_Reference"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_LCC", System.Data.SqlDbType.NVarChar, 20, "fp_LCC"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_Way", System.Data.SqlDbType.Bit, 1, "fp_Way"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_LTkDay", System.Data.SqlDbType.DateTime, 8, "fp_LTkDay"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_office_TechId", System.Data.SqlDbType.Int, 4, "fp_office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_ElectronicTicket", System.Data.SqlDbType.Bit, 1, "fp_ElectronicTicket"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerName", System.Data.SqlDbType.NVarChar, 50, "fp_BookerName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerZip", System.Data.SqlDbType.NVarChar, 10, "fp_BookerZip"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerCity", System.Data.SqlDbType.NVarChar, 30, "fp_BookerCity"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerAddress", System.Data.SqlDbType.NVarChar, 50, "fp_BookerAddress"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerPhone", System.Data.SqlDbType.NVarChar, 20, "fp_BookerPhone"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerCell", System.Data.SqlDbType.NVarChar, 20, "fp_BookerCell"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerFax", System.Data.SqlDbType.NVarChar, 20, "fp_BookerFax"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_BookerEmail", System.Data.SqlDbType.NVarChar, 30, "fp_BookerEmail"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceName", System.Data.SqlDbType.NVarChar, 50, "fp_InvoiceName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceZip", System.Data.SqlDbType.NVarChar, 10, "fp_InvoiceZip"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceCity", System.Data.SqlDbType.NVarChar, 30, "fp_InvoiceCity"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceAddress", System.Data.SqlDbType.NVarChar, 50, "fp_InvoiceAddress"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoicePhone", System.Data.SqlDbType.NVarChar, 20, "fp_InvoicePhone"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceCell", System.Data.SqlDbType.NVarChar, 20, "fp_InvoiceCell"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceFax", System.Data.SqlDbType.NVarChar, 20, "fp_InvoiceFax"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_InvoiceBill", System.Data.SqlDbType.Bit, 1, "fp_InvoiceBill"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fp_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fp_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fp_UniId", System.Data.SqlDbType.Int, 4, "fp_UniId"))
        '
        'FapadTicketDS1
        '
        Me.FapadTicketDS1.DataSetName = "FapadTicketDS"
        Me.FapadTicketDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'FapadTicketFareDA
        '
        Me.FapadTicketFareDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.FapadTicketFareDA.InsertCommand = Me.SqlInsertCommand2
        Me.FapadTicketFareDA.SelectCommand = Me.SqlSelectCommand2
        Me.FapadTicketFareDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istFapadTicketFare", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("fpfare_UniId", "fpfare_UniId"), New System.Data.Common.DataColumnMapping("fpfare_fp_UniId", "fpfare_fp_UniId"), New System.Data.Common.DataColumnMapping("fpfare_Type", "fpfare_Type"), New System.Data.Common.DataColumnMapping("fpfare_Num", "fpfare_Num"), New System.Data.Common.DataColumnMapping("fpfare_BaseFare", "fpfare_BaseFare"), New System.Data.Common.DataColumnMapping("fpfare_DFare", "fpfare_DFare"), New System.Data.Common.DataColumnMapping("fpfare_Tax", "fpfare_Tax"), New System.Data.Common.DataColumnMapping("fpfare_Total", "fpfare_Total"), New System.Data.Common.DataColumnMapping("fpfare_ServiceFee", "fpfare_ServiceFee")})})
        Me.FapadTicketFareDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istFapadTicketFareSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fpfare_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fpfare_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istFapadTicketFareSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_fp_UniId", System.Data.SqlDbType.Int, 4, "fpfare_fp_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_Type", System.Data.SqlDbType.NVarChar, 1, "fpfare_Type"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_Num", System.Data.SqlDbType.TinyInt, 1, "fpfare_Num"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_BaseFare", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fpfare_BaseFare", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_DFare", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fpfare_DFare", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_Tax", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fpfare_Tax", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_Total", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fpfare_Total", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_ServiceFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fpfare_ServiceFee", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istFapadTicketFareSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_fp_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istFapadTicketFareSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_fp_UniId", System.Data.SqlDbType.Int, 4, "fpfare_fp_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_Type", System.Data.SqlDbType.NVarChar, 1, "fpfare_Type"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_Num", System.Data.SqlDbType.TinyInt, 1, "fpfare_Num"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_BaseFare", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fpfare_BaseFare", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_DFare", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fpfare_DFare", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_Tax", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fpfare_Tax", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_Total", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fpfare_Total", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_ServiceFee", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "fpfare_ServiceFee", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fpfare_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fpfare_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpfare_UniId", System.Data.SqlDbType.Int, 4, "fpfare_UniId"))
        '
        'FapadTicketPassengerDA
        '
        Me.FapadTicketPassengerDA.DeleteCommand = Me.SqlDeleteCommand3
        Me.FapadTicketPassengerDA.InsertCommand = Me.SqlInsertCommand3
        Me.FapadTicketPassengerDA.SelectCommand = Me.SqlSelectCommand3
        Me.FapadTicketPassengerDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istFapadTicketPassenger", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("fppass_UniId", "fppass_UniId"), New System.Data.Common.DataColumnMapping("fppass_fp_UniId", "fppass_fp_UniId"), New System.Data.Common.DataColumnMapping("fppass_Type", "fppass_Type"), New System.Data.Common.DataColumnMapping("fppass_mister_UniId", "fppass_mister_UniId"), New System.Data.Common.DataColumnMapping("fppass_Name", "fppass_Name"), New System.Data.Common.DataColumnMapping("fppass_BirthDate", "fppass_BirthDate"), New System.Data.Common.DataColumnMapping("fppass_PasspNum", "fppass_PasspNum"), New System.Data.Common.DataColumnMapping("fppass_PasspType", "fppass_PasspType"), New System.Data.Common.DataColumnMapping("fppass_PasspValid", "fppass_PasspValid"), New System.Data.Common.DataColumnMapping("fppass_PasspCountry", "fppass_PasspCountry"), New System.Data.Common.DataColumnMapping("fppass_PasspNation", "fppass_PasspNation")})})
        Me.FapadTicketPassengerDA.UpdateCommand = Me.SqlUpdateCommand3
        '
        'SqlDeleteCommand3
        '
        Me.SqlDeleteCommand3.CommandText = "[istFapadTicketPassengerSP_Delete]"
        Me.SqlDeleteCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand3.Connection = Me.Connection
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fppass_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fppass_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand3
        '
        Me.SqlInsertCommand3.CommandText = "[istFapadTicketPassengerSP_Insert]"
        Me.SqlInsertCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand3.Connection = Me.Connection
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_fp_UniId", System.Data.SqlDbType.Int, 4, "fppass_fp_UniId"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_Type", System.Data.SqlDbType.NVarChar, 1, "fppass_Type"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_mister_UniId", System.Data.SqlDbType.Int, 4, "fppass_mister_UniId"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_Name", System.Data.SqlDbType.NVarChar, 50, "fppass_Name"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_BirthDate", System.Data.SqlDbType.DateTime, 8, "fppass_BirthDate"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_PasspNum", System.Data.SqlDbType.NVarChar, 12, "fppass_PasspNum"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_PasspType", System.Data.SqlDbType.NVarChar, 10, "fppass_PasspType"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_PasspValid", System.Data.SqlDbType.DateTime, 8, "fppass_PasspValid"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_PasspCountry", System.Data.SqlDbType.NVarChar, 20, "fppass_PasspCountry"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_PasspNation", System.Data.SqlDbType.NVarChar, 20, "fppass_PasspNation"))
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.CommandText = "[istFapadTicketPassengerSP_Select]"
        Me.SqlSelectCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand3.Connection = Me.Connection
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_fp_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand3
        '
        Me.SqlUpdateCommand3.CommandText = "[istFapadTicketPassengerSP_Update]"
        Me.SqlUpdateCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand3.Connection = Me.Connection
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_fp_UniId", System.Data.SqlDbType.Int, 4, "fppass_fp_UniId"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_Type", System.Data.SqlDbType.NVarChar, 1, "fppass_Type"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_mister_UniId", System.Data.SqlDbType.Int, 4, "fppass_mister_UniId"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_Name", System.Data.SqlDbType.NVarChar, 50, "fppass_Name"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_BirthDate", System.Data.SqlDbType.DateTime, 8, "fppass_BirthDate"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_PasspNum", System.Data.SqlDbType.NVarChar, 12, "fppass_PasspNum"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_PasspType", System.Data.SqlDbType.NVarChar, 10, "fppass_PasspType"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_PasspValid", System.Data.SqlDbType.DateTime, 8, "fppass_PasspValid"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_PasspCountry", System.Data.SqlDbType.NVarChar, 20, "fppass_PasspCountry"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_PasspNation", System.Data.SqlDbType.NVarChar, 20, "fppass_PasspNation"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fppass_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fppass_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fppass_UniId", System.Data.SqlDbType.Int, 4, "fppass_UniId"))
        '
        'FapadTicketSegmentDA
        '
        Me.FapadTicketSegmentDA.DeleteCommand = Me.SqlDeleteCommand4
        Me.FapadTicketSegmentDA.InsertCommand = Me.SqlInsertCommand4
        Me.FapadTicketSegmentDA.SelectCommand = Me.SqlSelectCommand4
        Me.FapadTicketSegmentDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istFapadTicketSegment", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("fpseg_UniId", "fpseg_UniId"), New System.Data.Common.DataColumnMapping("fpseg_fp_UniId", "fpseg_fp_UniId"), New System.Data.Common.DataColumnMapping("fpseg_departureairport_UniId", "fpseg_departureairport_UniId"), New System.Data.Common.DataColumnMapping("fpseg_arrivalairport_UniId", "fpseg_arrivalairport_UniId"), New System.Data.Common.DataColumnMapping("fpseg_Class", "fpseg_Class"), New System.Data.Common.DataColumnMapping("fpseg_airline_UniId", "fpseg_airline_UniId"), New System.Data.Common.DataColumnMapping("fpseg_Date", "fpseg_Date"), New System.Data.Common.DataColumnMapping("fpseg_DepartureDate", "fpseg_DepartureDate"), New System.Data.Common.DataColumnMapping("fpseg_ArrivalDate", "fpseg_ArrivalDate"), New System.Data.Common.DataColumnMapping("fpseg_Stops", "fpseg_Stops"), New System.Data.Common.DataColumnMapping("fpseg_DepartureTerminal", "fpseg_DepartureTerminal"), New System.Data.Common.DataColumnMapping("fpseg_ArrivalTerminal", "fpseg_ArrivalTerminal")})})
        Me.FapadTicketSegmentDA.UpdateCommand = Me.SqlUpdateCommand4
        '
        'SqlDeleteCommand4
        '
        Me.SqlDeleteCommand4.CommandText = "[istFapadTicketSegmentSP_Delete]"
        Me.SqlDeleteCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand4.Connection = Me.Connection
        Me.SqlDeleteCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fpseg_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "fpseg_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand4
        '
        Me.SqlInsertCommand4.CommandText = "[istFapadTicketSegmentSP_Insert]"
        Me.SqlInsertCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand4.Connection = Me.Connection
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_fp_UniId", System.Data.SqlDbType.Int, 4, "fpseg_fp_UniId"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_departureairport_UniId", System.Data.SqlDbType.Int, 4, "fpseg_departureairport_UniId"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_arrivalairport_UniId", System.Data.SqlDbType.Int, 4, "fpseg_arrivalairport_UniId"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_Class", System.Data.SqlDbType.NVarChar, 1, "fpseg_Class"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_airline_UniId", System.Data.SqlDbType.Int, 4, "fpseg_airline_UniId"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_Date", System.Data.SqlDbType.DateTime, 8, "fpseg_Date"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_DepartureDate", System.Data.SqlDbType.DateTime, 8, "fpseg_DepartureDate"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_ArrivalDate", System.Data.SqlDbType.DateTime, 8, "fpseg_ArrivalDate"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_Stops", System.Data.SqlDbType.SmallInt, 2, "fpseg_Stops"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_DepartureTerminal", System.Data.SqlDbType.NVarChar, 10, "fpseg_DepartureTerminal"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_ArrivalTerminal", System.Data.SqlDbType.NVarChar, 10, "fpseg_ArrivalTerminal"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_Plane", System.Data.SqlDbType.NVarChar, 20, "fpseg_Plane"))
        '
        'SqlSelectCommand4
        '
        Me.SqlSelectCommand4.CommandText = "[istFapadTicketSegmentSP_Select]"
        Me.SqlSelectCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand4.Connection = Me.Connection
        Me.SqlSelectCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_fp_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand4
        '
        Me.SqlUpdateCommand4.CommandText = "[istFapadTicketSegmentSP_Update]"
        Me.SqlUpdateCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand4.Connection = Me.Connection
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_fp_UniId", System.Data.SqlDbType.Int, 4, "fpseg_fp_UniId"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_departureairport_UniId", System.Data.SqlDbType.Int, 4, "fpseg_departureairport_UniId"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_arrivalairport_UniId", System.Data.SqlDbType.Int, 4, "fpseg_arrivalairport_UniId"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fpseg_Class", System.Data.SqlDbType.NVarChar, 1, "fpseg_Class"))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

#End Region

End Class
