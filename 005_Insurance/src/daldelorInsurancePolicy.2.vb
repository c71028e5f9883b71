Imports System.Data.SqlClient

Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorInsurancePolicy))
        Me.InsurancePolicyDS1 = New Insurance.InsurancePolicyDS
        Me.AdditionView = New System.Data.DataView
        Me.PolicyCountryView = New System.Data.DataView
        Me.DetailView = New System.Data.DataView
        Me.DetailCountryView = New System.Data.DataView
        Me.InsurancePolicyDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.PartnerMenu = New C1.Win.C1Command.C1ContextMenu
        Me.C1CommandLink2 = New C1.Win.C1Command.C1CommandLink
        Me.ClientInsert_MenuItem = New C1.Win.C1Command.C1Command
        Me.C1CommandLink5 = New C1.Win.C1Command.C1CommandLink
        Me.ImportPassanger_MenuItem = New C1.Win.C1Command.C1Command
        Me.C1CommandLink1 = New C1.Win.C1Command.C1CommandLink
        Me.ClientDelete_MenuItem = New C1.Win.C1Command.C1Command
        Me.C1CommandHolder1 = New C1.Win.C1Command.C1CommandHolder
        Me.PassangerMenu = New C1.Win.C1Command.C1ContextMenu
        Me.C1CommandLink3 = New C1.Win.C1Command.C1CommandLink
        Me.InsertPassanger_MenuItem = New C1.Win.C1Command.C1Command
        Me.C1CommandLink4 = New C1.Win.C1Command.C1CommandLink
        Me.DeletePassanger_MenuItem = New C1.Win.C1Command.C1Command
        Me.C1Command1 = New C1.Win.C1Command.C1Command
        Me.C1Command2 = New C1.Win.C1Command.C1Command
        Me.CashReceipt_ContextMenu = New C1.Win.C1Command.C1ContextMenu
        Me.C1CommandLink7 = New C1.Win.C1Command.C1CommandLink
        Me.AutoCashReceipt_MenuItem = New C1.Win.C1Command.C1Command
        Me.C1CommandLink6 = New C1.Win.C1Command.C1CommandLink
        Me.ManualCashReceipt_MenuItem = New C1.Win.C1Command.C1Command
        Me.PrintPassangerMenu = New C1.Win.C1Command.C1ContextMenu
        Me.C1CommandLink9 = New C1.Win.C1Command.C1CommandLink
        Me.PrintPassangerView_MenuItem = New C1.Win.C1Command.C1Command
        Me.C1CommandLink8 = New C1.Win.C1Command.C1CommandLink
        Me.PrintPassangers_MenuItem = New C1.Win.C1Command.C1Command
        Me.PrintPassangersButton = New System.Windows.Forms.Button
        Me.InsuranceDetailDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.InsuranceAdditionDetailDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand3 = New System.Data.SqlClient.SqlCommand
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ins_CancelDateTo = New C1.Win.C1Input.C1DateEdit
        Me.Label39 = New System.Windows.Forms.Label
        Me.ins_CancelDateFrom = New C1.Win.C1Input.C1DateEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.ins_TravelDateTo = New C1.Win.C1Input.C1DateEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.ins_TravelDateFrom = New C1.Win.C1Input.C1DateEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ins_FlightTicketNumber = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ins_FlightNumber = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.LengthenButton = New System.Windows.Forms.Button
        Me.cashrec_Number = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ins_CarPlate = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.ins_TrafficPutDate = New C1.Win.C1Input.C1DateEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.ins_Price = New C1.Win.C1Input.C1TextBox
        Me.ins_PriceBase = New C1.Win.C1Input.C1TextBox
        Me.ins_Date = New C1.Win.C1Input.C1DateEdit
        Me.ins_GeoDateTo = New C1.Win.C1Input.C1DateEdit
        Me.ins_GeoDateFrom = New C1.Win.C1Input.C1DateEdit
        Me.orig_DateTo = New C1.Win.C1Input.C1DateEdit
        Me.orig_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.ins_DateTo = New C1.Win.C1Input.C1DateEdit
        Me.ins_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.GeoLabel = New System.Windows.Forms.Label
        Me.GeoCB = New System.Windows.Forms.ComboBox
        Me.ins_Printcount = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.RefundButton = New System.Windows.Forms.Button
        Me.ins_PaybackNumber = New System.Windows.Forms.TextBox
        Me.ins_Paybacked = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.head_65TB = New System.Windows.Forms.TextBox
        Me.head_totalTB = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.AdditionGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn2 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ins_Printed = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.ins_Storno = New System.Windows.Forms.CheckBox
        Me.ins_LengthenNumber = New System.Windows.Forms.TextBox
        Me.ins_Lengthen = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ins_PositionNumber = New System.Windows.Forms.TextBox
        Me.ins_Destination = New System.Windows.Forms.TextBox
        Me.ins_office_TechId = New System.Windows.Forms.ComboBox
        Me.ins_user_TechId = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.c_ins_Number = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.insinv_Number = New System.Windows.Forms.TextBox
        Me.GeoDaySpan = New System.Windows.Forms.TextBox
        Me.LengthenDaySpan = New System.Windows.Forms.TextBox
        Me.ValidDaySpan = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ins_ClientCountry_UniId = New System.Windows.Forms.ComboBox
        Me.ins_ClientAddress = New System.Windows.Forms.TextBox
        Me.ins_ClientCity = New System.Windows.Forms.TextBox
        Me.ins_ClientPostCode = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.c_ins_ClientName = New System.Windows.Forms.TextBox
        Me.PartnerBTN = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ins_insprod_UniId = New System.Windows.Forms.ComboBox
        Me.ProductView = New System.Data.DataView
        Me.ins_SheetNumber = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.InvoiceButton = New System.Windows.Forms.Button
        Me.SetSheetButton = New System.Windows.Forms.Button
        Me.CashReceiptButton = New System.Windows.Forms.Button
        Me.DataView2 = New System.Data.DataView
        Me.DataView1 = New System.Data.DataView
        Me.DetailTabPage = New System.Windows.Forms.TabPage
        Me.DetailPositionLabel = New System.Windows.Forms.Label
        Me.ModifyDetailBTN = New System.Windows.Forms.Button
        Me.SaveDetailBTN = New System.Windows.Forms.Button
        Me.CancelDetailBTN = New System.Windows.Forms.Button
        Me.PassangerDataGroup = New System.Windows.Forms.GroupBox
        Me.detail_age = New C1.Win.C1Input.C1TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.insdet_PassportDate = New C1.Win.C1Input.C1DateEdit
        Me.ImportPassangerBTN = New System.Windows.Forms.Button
        Me.insdet_Name = New System.Windows.Forms.TextBox
        Me.insdet_MaidenName = New System.Windows.Forms.TextBox
        Me.insdet_PostCode = New System.Windows.Forms.TextBox
        Me.insdet_City = New System.Windows.Forms.TextBox
        Me.insdet_Address = New System.Windows.Forms.TextBox
        Me.insdet_PassportNumber = New System.Windows.Forms.TextBox
        Me.insdet_PassportOrg = New System.Windows.Forms.TextBox
        Me.insdet_MotherName = New System.Windows.Forms.TextBox
        Me.insdet_Nationality = New System.Windows.Forms.TextBox
        Me.insdet_DateOfBirth = New C1.Win.C1Input.C1DateEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.LabelNationality = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DetailGrid = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DeleteDetailBTN = New System.Windows.Forms.Button
        Me.AddNewDetailBTN = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsurancePolicyDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdditionView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PolicyCountryView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailCountryView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.ins_CancelDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ins_CancelDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ins_TravelDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ins_TravelDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ins_TrafficPutDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ins_Price, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ins_PriceBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ins_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ins_GeoDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ins_GeoDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orig_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.orig_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ins_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ins_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AdditionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProductView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailTabPage.SuspendLayout()
        Me.PassangerDataGroup.SuspendLayout()
        CType(Me.detail_age, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.insdet_PassportDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.insdet_DateOfBirth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.InsurancePolicyDS1.isvInsurancePolicy
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'InsurancePolicyDS1
        '
        Me.InsurancePolicyDS1.DataSetName = "InsurancePolicyDS"
        Me.InsurancePolicyDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'AdditionView
        '
        Me.AdditionView.AllowDelete = False
        Me.AdditionView.AllowNew = False
        Me.AdditionView.Table = Me.InsurancePolicyDS1.istInsuranceAddition
        '
        'PolicyCountryView
        '
        Me.PolicyCountryView.Table = Me.InsurancePolicyDS1.istCountry
        '
        'DetailView
        '
        Me.DetailView.Table = Me.InsurancePolicyDS1.istInsuranceDetail
        '
        'DetailCountryView
        '
        Me.DetailCountryView.Table = Me.InsurancePolicyDS1.istCountry
        '
        'InsurancePolicyDA
        '
        Me.InsurancePolicyDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.InsurancePolicyDA.InsertCommand = Me.SqlInsertCommand1
        Me.InsurancePolicyDA.SelectCommand = Me.SqlSelectCommand1
        Me.InsurancePolicyDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "isvInsurancePolicy", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ins_UniId", "ins_UniId"), New System.Data.Common.DataColumnMapping("ins_user_TechId", "ins_user_TechId"), New System.Data.Common.DataColumnMapping("ins_office_TechId", "ins_office_TechId"), New System.Data.Common.DataColumnMapping("ins_insprod_UniId", "ins_insprod_UniId"), New System.Data.Common.DataColumnMapping("ins_client_TechId", "ins_client_TechId"), New System.Data.Common.DataColumnMapping("ins_paybackins_UniId", "ins_paybackins_UniId"), New System.Data.Common.DataColumnMapping("ins_insinv_UniId", "ins_insinv_UniId"), New System.Data.Common.DataColumnMapping("ins_cashrec_UniId", "ins_cashrec_UniId"), New System.Data.Common.DataColumnMapping("ins_lengthenins_UniId", "ins_lengthenins_UniId"), New System.Data.Common.DataColumnMapping("ins_Number", "ins_Number"), New System.Data.Common.DataColumnMapping("ins_Date", "ins_Date"), New System.Data.Common.DataColumnMapping("ins_DateFrom", "ins_DateFrom"), New System.Data.Common.DataColumnMapping("ins_DateTo", "ins_DateTo"), New System.Data.Common.DataColumnMapping("ins_ClientName", "ins_ClientName"), New System.Data.Common.DataColumnMapping("ins_ClientPostCode", "ins_ClientPostCode"), New System.Data.Common.DataColumnMapping("ins_ClientCity", "ins_ClientCity"), New System.Data.Common.DataColumnMapping("ins_ClientAddress", "ins_ClientAddress"), New System.Data.Common.DataColumnMapping("ins_ClientCountry", "ins_ClientCountry"), New System.Data.Common.DataColumnMapping("ins_Manual", "ins_Manual"), New System.Data.Common.DataColumnMapping("ins_Price", "ins_Price"), New System.Data.Common.DataColumnMapping("ins_PriceBase", "ins_PriceBase"), New System.Data.Common.DataColumnMapping("ins_Comment", "ins_Comment"), New System.Data.Common.DataColumnMapping("ins_Storno", "ins_Storno"), New System.Data.Common.DataColumnMapping("ins_Printed", "ins_Printed"), New System.Data.Common.DataColumnMapping("ins_PrintCount", "ins_PrintCount"), New System.Data.Common.DataColumnMapping("ins_SheetNumber", "ins_SheetNumber"), New System.Data.Common.DataColumnMapping("ins_GeoDateFrom", "ins_GeoDateFrom"), New System.Data.Common.DataColumnMapping("ins_GeoDateTo", "ins_GeoDateTo"), New System.Data.Common.DataColumnMapping("ins_Strength", "ins_Strength"), New System.Data.Common.DataColumnMapping("ins_Strength65", "ins_Strength65"), New System.Data.Common.DataColumnMapping("ins_Group", "ins_Group"), New System.Data.Common.DataColumnMapping("ins_PayBack", "ins_PayBack"), New System.Data.Common.DataColumnMapping("ins_Destination", "ins_Destination"), New System.Data.Common.DataColumnMapping("ins_Lengthen", "ins_Lengthen")})})
        Me.InsurancePolicyDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istInsurancePolicySP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ins_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ins_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istInsurancePolicySP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_user_TechId", System.Data.SqlDbType.Int, 4, "ins_user_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_office_TechId", System.Data.SqlDbType.Int, 4, "ins_office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_insprod_UniId", System.Data.SqlDbType.Int, 4, "ins_insprod_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_client_TechId", System.Data.SqlDbType.Int, 4, "ins_client_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_pass_TechId", System.Data.SqlDbType.Int, 4, "ins_pass_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_PaybackNumber", System.Data.SqlDbType.NVarChar, 8, "ins_PaybackNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_insinv_UniId", System.Data.SqlDbType.Int, 4, "ins_insinv_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_cashrec_UniId", System.Data.SqlDbType.Int, 4, "ins_cashrec_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_LengthenNumber", System.Data.SqlDbType.NVarChar, 8, "ins_LengthenNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Number", System.Data.SqlDbType.NVarChar, 8, "ins_Number"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Date", System.Data.SqlDbType.DateTime, 8, "ins_Date"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_DateFrom", System.Data.SqlDbType.DateTime, 8, "ins_DateFrom"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_DateTo", System.Data.SqlDbType.DateTime, 8, "ins_DateTo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_ClientName", System.Data.SqlDbType.NVarChar, 100, "ins_ClientName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_ClientPostCode", System.Data.SqlDbType.NVarChar, 8, "ins_ClientPostCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_ClientCity", System.Data.SqlDbType.NVarChar, 100, "ins_ClientCity"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_ClientAddress", System.Data.SqlDbType.NVarChar, 100, "ins_ClientAddress"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_ClientCountry_UniId", System.Data.SqlDbType.Int, 4, "ins_ClientCountry_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Manual", System.Data.SqlDbType.Bit, 1, "ins_Manual"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ins_Price", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_PriceBase", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ins_PriceBase", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Comment", System.Data.SqlDbType.NVarChar, 200, "ins_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Storno", System.Data.SqlDbType.Bit, 1, "ins_Storno"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Printed", System.Data.SqlDbType.Bit, 1, "ins_Printed"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_PrintCount", System.Data.SqlDbType.TinyInt, 1, "ins_PrintCount"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_SheetNumber", System.Data.SqlDbType.NVarChar, 10, "ins_SheetNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_GeoDateFrom", System.Data.SqlDbType.DateTime, 8, "ins_GeoDateFrom"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_GeoDateTo", System.Data.SqlDbType.DateTime, 8, "ins_GeoDateTo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Strength", System.Data.SqlDbType.TinyInt, 1, "ins_Strength"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Strength65", System.Data.SqlDbType.TinyInt, 1, "ins_Strength65"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Group", System.Data.SqlDbType.Bit, 1, "ins_Group"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Destination", System.Data.SqlDbType.NVarChar, 100, "ins_Destination"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Lengthen", System.Data.SqlDbType.Bit, 1, "ins_Lengthen"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_PositionNumber", System.Data.SqlDbType.NVarChar, 100, "ins_PositionNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_geo_UniId", System.Data.SqlDbType.Int, 4, "ins_geo_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_CarPlate", System.Data.SqlDbType.NVarChar, 20, "ins_CarPlate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_TrafficPutDate", System.Data.SqlDbType.DateTime, 8, "ins_TrafficPutDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Paybacked", System.Data.SqlDbType.Bit, 1, "ins_Paybacked"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_TravelDateFrom", System.Data.SqlDbType.DateTime, 8, "ins_TravelDateFrom"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_TravelDateTo", System.Data.SqlDbType.DateTime, 8, "ins_TravelDateTo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_FlightNumber", System.Data.SqlDbType.NVarChar, 40, "ins_FlightNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_FlightTicketNumber", System.Data.SqlDbType.NVarChar, 15, "ins_FlightTicketNumber"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_CancelDateFrom", System.Data.SqlDbType.DateTime, 8, "ins_CancelDateFrom"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_CancelDateTo", System.Data.SqlDbType.DateTime, 8, "ins_CancelDateTo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Imported", System.Data.SqlDbType.NVarChar, 10, "ins_Imported"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istInsurancePolicySP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxRowsInPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@insco_TechId", System.Data.SqlDbType.Int, 4, "insco_TechId"))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Manual", System.Data.SqlDbType.Int, 4, "ins_Manual"))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FilterSQL", System.Data.SqlDbType.NVarChar, 4000))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istInsurancePolicySP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_user_TechId", System.Data.SqlDbType.Int, 4, "ins_user_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_office_TechId", System.Data.SqlDbType.Int, 4, "ins_office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_insprod_UniId", System.Data.SqlDbType.Int, 4, "ins_insprod_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_client_TechId", System.Data.SqlDbType.Int, 4, "ins_client_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_pass_TechId", System.Data.SqlDbType.Int, 4, "ins_pass_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_PaybackNumber", System.Data.SqlDbType.NVarChar, 8, "ins_PaybackNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_insinv_UniId", System.Data.SqlDbType.Int, 4, "ins_insinv_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_cashrec_UniId", System.Data.SqlDbType.Int, 4, "ins_cashrec_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_LengthenNumber", System.Data.SqlDbType.NVarChar, 8, "ins_LengthenNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Number", System.Data.SqlDbType.NVarChar, 8, "ins_Number"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Date", System.Data.SqlDbType.DateTime, 8, "ins_Date"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_DateFrom", System.Data.SqlDbType.DateTime, 8, "ins_DateFrom"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_DateTo", System.Data.SqlDbType.DateTime, 8, "ins_DateTo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_ClientName", System.Data.SqlDbType.NVarChar, 100, "ins_ClientName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_ClientPostCode", System.Data.SqlDbType.NVarChar, 8, "ins_ClientPostCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_ClientCity", System.Data.SqlDbType.NVarChar, 100, "ins_ClientCity"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_ClientAddress", System.Data.SqlDbType.NVarChar, 100, "ins_ClientAddress"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_ClientCountry_UniId", System.Data.SqlDbType.Int, 4, "ins_ClientCountry_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Manual", System.Data.SqlDbType.Bit, 1, "ins_Manual"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Price", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ins_Price", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_PriceBase", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "ins_PriceBase", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Comment", System.Data.SqlDbType.NVarChar, 200, "ins_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Storno", System.Data.SqlDbType.Bit, 1, "ins_Storno"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Printed", System.Data.SqlDbType.Bit, 1, "ins_Printed"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_PrintCount", System.Data.SqlDbType.TinyInt, 1, "ins_PrintCount"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_SheetNumber", System.Data.SqlDbType.NVarChar, 10, "ins_SheetNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_GeoDateFrom", System.Data.SqlDbType.DateTime, 8, "ins_GeoDateFrom"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_GeoDateTo", System.Data.SqlDbType.DateTime, 8, "ins_GeoDateTo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Strength", System.Data.SqlDbType.TinyInt, 1, "ins_Strength"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Strength65", System.Data.SqlDbType.TinyInt, 1, "ins_Strength65"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Group", System.Data.SqlDbType.Bit, 1, "ins_Group"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Destination", System.Data.SqlDbType.NVarChar, 100, "ins_Destination"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Lengthen", System.Data.SqlDbType.Bit, 1, "ins_Lengthen"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ins_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ins_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_UniId", System.Data.SqlDbType.Int, 4, "ins_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_PositionNumber", System.Data.SqlDbType.NVarChar, 100, "ins_PositionNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_geo_UniId", System.Data.SqlDbType.Int, 4, "ins_geo_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_CarPlate", System.Data.SqlDbType.NVarChar, 20, "ins_CarPlate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_TrafficPutDate", System.Data.SqlDbType.DateTime, 8, "ins_TrafficPutDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Paybacked", System.Data.SqlDbType.Bit, 1, "ins_Paybacked"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_TravelDateFrom", System.Data.SqlDbType.DateTime, 8, "ins_TravelDateFrom"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_TravelDateTo", System.Data.SqlDbType.DateTime, 8, "ins_TravelDateTo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_FlightNumber", System.Data.SqlDbType.NVarChar, 40, "ins_FlightNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_FlightTicketNumber", System.Data.SqlDbType.NVarChar, 15, "ins_FlightTicketNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_CancelDateFrom", System.Data.SqlDbType.DateTime, 8, "ins_CancelDateFrom"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_CancelDateTo", System.Data.SqlDbType.DateTime, 8, "ins_CancelDateTo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ins_Imported", System.Data.SqlDbType.NVarChar, 10, "ins_Imported"))
        '
        'PartnerMenu
        '
        Me.PartnerMenu.Category = resources.GetString("PartnerMenu.Category")
        Me.PartnerMenu.CommandLinks.Add(Me.C1CommandLink2)
        Me.PartnerMenu.CommandLinks.Add(Me.C1CommandLink5)
        Me.PartnerMenu.CommandLinks.Add(Me.C1CommandLink1)
        Me.PartnerMenu.Name = "PartnerMenu"
        Me.PartnerMenu.Text = resources.GetString("PartnerMenu.Text")
        Me.PartnerMenu.ToolTipText = resources.GetString("PartnerMenu.ToolTipText")
        '
        'C1CommandLink2
        '
        Me.C1CommandLink2.Command = Me.ClientInsert_MenuItem
        Me.C1CommandLink2.Text = resources.GetString("C1CommandLink2.Text")
        Me.C1CommandLink2.ToolTipText = resources.GetString("C1CommandLink2.ToolTipText")
        '
        'ClientInsert_MenuItem
        '
        Me.ClientInsert_MenuItem.Category = resources.GetString("ClientInsert_MenuItem.Category")
        Me.ClientInsert_MenuItem.Image = CType(resources.GetObject("ClientInsert_MenuItem.Image"), System.Drawing.Image)
        Me.ClientInsert_MenuItem.Name = "ClientInsert_MenuItem"
        Me.ClientInsert_MenuItem.Text = resources.GetString("ClientInsert_MenuItem.Text")
        Me.ClientInsert_MenuItem.ToolTipText = resources.GetString("ClientInsert_MenuItem.ToolTipText")
        '
        'C1CommandLink5
        '
        Me.C1CommandLink5.Command = Me.ImportPassanger_MenuItem
        Me.C1CommandLink5.Text = resources.GetString("C1CommandLink5.Text")
        Me.C1CommandLink5.ToolTipText = resources.GetString("C1CommandLink5.ToolTipText")
        '
        'ImportPassanger_MenuItem
        '
        Me.ImportPassanger_MenuItem.Category = resources.GetString("ImportPassanger_MenuItem.Category")
        Me.ImportPassanger_MenuItem.Image = CType(resources.GetObject("ImportPassanger_MenuItem.Image"), System.Drawing.Image)
        Me.ImportPassanger_MenuItem.Name = "ImportPassanger_MenuItem"
        Me.ImportPassanger_MenuItem.Text = resources.GetString("ImportPassanger_MenuItem.Text")
        Me.ImportPassanger_MenuItem.ToolTipText = resources.GetString("ImportPassanger_MenuItem.ToolTipText")
        '
        'C1CommandLink1
        '
        Me.C1CommandLink1.Command = Me.ClientDelete_MenuItem
        Me.C1CommandLink1.Text = resources.GetString("C1CommandLink1.Text")
        Me.C1CommandLink1.ToolTipText = resources.GetString("C1CommandLink1.ToolTipText")
        '
        'ClientDelete_MenuItem
        '
        Me.ClientDelete_MenuItem.Category = resources.GetString("ClientDelete_MenuItem.Category")
        Me.ClientDelete_MenuItem.Image = CType(resources.GetObject("ClientDelete_MenuItem.Image"), System.Drawing.Image)
        Me.ClientDelete_MenuItem.Name = "ClientDelete_MenuItem"
        Me.ClientDelete_MenuItem.Text = resources.GetString("ClientDelete_MenuItem.Text")
        Me.ClientDelete_MenuItem.ToolTipText = resources.GetString("ClientDelete_MenuItem.ToolTipText")
        '
        'C1CommandHolder1
        '
        Me.C1CommandHolder1.Commands.Add(Me.PartnerMenu)
        Me.C1CommandHolder1.Commands.Add(Me.ClientInsert_MenuItem)
        Me.C1CommandHolder1.Commands.Add(Me.ClientDelete_MenuItem)
        Me.C1CommandHolder1.Commands.Add(Me.PassangerMenu)
        Me.C1CommandHolder1.Commands.Add(Me.InsertPassanger_MenuItem)
        Me.C1CommandHolder1.Commands.Add(Me.DeletePassanger_MenuItem)
        Me.C1CommandHolder1.Commands.Add(Me.ImportPassanger_MenuItem)
        Me.C1CommandHolder1.Commands.Add(Me.C1Command1)
        Me.C1CommandHolder1.Commands.Add(Me.C1Command2)
        Me.C1CommandHolder1.Commands.Add(Me.CashReceipt_ContextMenu)
        Me.C1CommandHolder1.Commands.Add(Me.AutoCashReceipt_MenuItem)
        Me.C1CommandHolder1.Commands.Add(Me.ManualCashReceipt_MenuItem)
        Me.C1CommandHolder1.Commands.Add(Me.PrintPassangerMenu)
        Me.C1CommandHolder1.Commands.Add(Me.PrintPassangerView_MenuItem)
        Me.C1CommandHolder1.Commands.Add(Me.PrintPassangers_MenuItem)
        Me.C1CommandHolder1.Owner = Me
        Me.C1CommandHolder1.SmoothImages = False
        Me.C1CommandHolder1.UIStrings.Content = CType(resources.GetObject("C1CommandHolder1.UIStrings.Content"), String())
        '
        'PassangerMenu
        '
        Me.PassangerMenu.Category = resources.GetString("PassangerMenu.Category")
        Me.PassangerMenu.CommandLinks.Add(Me.C1CommandLink3)
        Me.PassangerMenu.CommandLinks.Add(Me.C1CommandLink4)
        Me.PassangerMenu.Name = "PassangerMenu"
        Me.PassangerMenu.Text = resources.GetString("PassangerMenu.Text")
        Me.PassangerMenu.ToolTipText = resources.GetString("PassangerMenu.ToolTipText")
        '
        'C1CommandLink3
        '
        Me.C1CommandLink3.Command = Me.InsertPassanger_MenuItem
        Me.C1CommandLink3.Text = resources.GetString("C1CommandLink3.Text")
        Me.C1CommandLink3.ToolTipText = resources.GetString("C1CommandLink3.ToolTipText")
        '
        'InsertPassanger_MenuItem
        '
        Me.InsertPassanger_MenuItem.Category = resources.GetString("InsertPassanger_MenuItem.Category")
        Me.InsertPassanger_MenuItem.Image = CType(resources.GetObject("InsertPassanger_MenuItem.Image"), System.Drawing.Image)
        Me.InsertPassanger_MenuItem.Name = "InsertPassanger_MenuItem"
        Me.InsertPassanger_MenuItem.Text = resources.GetString("InsertPassanger_MenuItem.Text")
        Me.InsertPassanger_MenuItem.ToolTipText = resources.GetString("InsertPassanger_MenuItem.ToolTipText")
        '
        'C1CommandLink4
        '
        Me.C1CommandLink4.Command = Me.DeletePassanger_MenuItem
        Me.C1CommandLink4.Text = resources.GetString("C1CommandLink4.Text")
        Me.C1CommandLink4.ToolTipText = resources.GetString("C1CommandLink4.ToolTipText")
        '
        'DeletePassanger_MenuItem
        '
        Me.DeletePassanger_MenuItem.Category = resources.GetString("DeletePassanger_MenuItem.Category")
        Me.DeletePassanger_MenuItem.Image = CType(resources.GetObject("DeletePassanger_MenuItem.Image"), System.Drawing.Image)
        Me.DeletePassanger_MenuItem.Name = "DeletePassanger_MenuItem"
        Me.DeletePassanger_MenuItem.Text = resources.GetString("DeletePassanger_MenuItem.Text")
        Me.DeletePassanger_MenuItem.ToolTipText = resources.GetString("DeletePassanger_MenuItem.ToolTipText")
        '
        'C1Command1
        '
        Me.C1Command1.Category = resources.GetString("C1Command1.Category")
        Me.C1Command1.Name = "C1Command1"
        Me.C1Command1.Text = resources.GetString("C1Command1.Text")
        Me.C1Command1.ToolTipText = resources.GetString("C1Command1.ToolTipText")
        '
        'C1Command2
        '
        Me.C1Command2.Category = resources.GetString("C1Command2.Category")
        Me.C1Command2.Name = "C1Command2"
        Me.C1Command2.Text = resources.GetString("C1Command2.Text")
        Me.C1Command2.ToolTipText = resources.GetString("C1Command2.ToolTipText")
        '
        'CashReceipt_ContextMenu
        '
        Me.CashReceipt_ContextMenu.Category = resources.GetString("CashReceipt_ContextMenu.Category")
        Me.CashReceipt_ContextMenu.CommandLinks.Add(Me.C1CommandLink7)
        Me.CashReceipt_ContextMenu.CommandLinks.Add(Me.C1CommandLink6)
        Me.CashReceipt_ContextMenu.Name = "CashReceipt_ContextMenu"
        Me.CashReceipt_ContextMenu.Text = resources.GetString("CashReceipt_ContextMenu.Text")
        Me.CashReceipt_ContextMenu.ToolTipText = resources.GetString("CashReceipt_ContextMenu.ToolTipText")
        '
        'C1CommandLink7
        '
        Me.C1CommandLink7.Command = Me.AutoCashReceipt_MenuItem
        Me.C1CommandLink7.Text = resources.GetString("C1CommandLink7.Text")
        Me.C1CommandLink7.ToolTipText = resources.GetString("C1CommandLink7.ToolTipText")
        '
        'AutoCashReceipt_MenuItem
        '
        Me.AutoCashReceipt_MenuItem.Category = resources.GetString("AutoCashReceipt_MenuItem.Category")
        Me.AutoCashReceipt_MenuItem.Image = CType(resources.GetObject("AutoCashReceipt_MenuItem.Image"), System.Drawing.Image)
        Me.AutoCashReceipt_MenuItem.Name = "AutoCashReceipt_MenuItem"
        Me.AutoCashReceipt_MenuItem.Text = resources.GetString("AutoCashReceipt_MenuItem.Text")
        Me.AutoCashReceipt_MenuItem.ToolTipText = resources.GetString("AutoCashReceipt_MenuItem.ToolTipText")
        '
        'C1CommandLink6
        '
        Me.C1CommandLink6.Command = Me.ManualCashReceipt_MenuItem
        Me.C1CommandLink6.Text = resources.GetString("C1CommandLink6.Text")
        Me.C1CommandLink6.ToolTipText = resources.GetString("C1CommandLink6.ToolTipText")
        '
        'ManualCashReceipt_MenuItem
        '
        Me.ManualCashReceipt_MenuItem.Category = resources.GetString("ManualCashReceipt_MenuItem.Category")
        Me.ManualCashReceipt_MenuItem.Image = CType(resources.GetObject("ManualCashReceipt_MenuItem.Image"), System.Drawing.Image)
        Me.ManualCashReceipt_MenuItem.Name = "ManualCashReceipt_MenuItem"
        Me.ManualCashReceipt_MenuItem.Text = resources.GetString("ManualCashReceipt_MenuItem.Text")
        Me.ManualCashReceipt_MenuItem.ToolTipText = resources.GetString("ManualCashReceipt_MenuItem.ToolTipText")
        '
        'PrintPassangerMenu
        '
        Me.PrintPassangerMenu.Category = resources.GetString("PrintPassangerMenu.Category")
        Me.PrintPassangerMenu.CommandLinks.Add(Me.C1CommandLink9)
        Me.PrintPassangerMenu.CommandLinks.Add(Me.C1CommandLink8)
        Me.PrintPassangerMenu.Name = "PrintPassangerMenu"
        Me.PrintPassangerMenu.Text = resources.GetString("PrintPassangerMenu.Text")
        Me.PrintPassangerMenu.ToolTipText = resources.GetString("PrintPassangerMenu.ToolTipText")
        '
        'C1CommandLink9
        '
        Me.C1CommandLink9.Command = Me.PrintPassangerView_MenuItem
        Me.C1CommandLink9.Text = resources.GetString("C1CommandLink9.Text")
        Me.C1CommandLink9.ToolTipText = resources.GetString("C1CommandLink9.ToolTipText")
        '
        'PrintPassangerView_MenuItem
        '
        Me.PrintPassangerView_MenuItem.Category = resources.GetString("PrintPassangerView_MenuItem.Category")
        Me.PrintPassangerView_MenuItem.Image = CType(resources.GetObject("PrintPassangerView_MenuItem.Image"), System.Drawing.Image)
        Me.PrintPassangerView_MenuItem.Name = "PrintPassangerView_MenuItem"
        Me.PrintPassangerView_MenuItem.Text = resources.GetString("PrintPassangerView_MenuItem.Text")
        Me.PrintPassangerView_MenuItem.ToolTipText = resources.GetString("PrintPassangerView_MenuItem.ToolTipText")
        '
        'C1CommandLink8
        '
        Me.C1CommandLink8.Command = Me.PrintPassangers_MenuItem
        Me.C1CommandLink8.Text = resources.GetString("C1CommandLink8.Text")
        Me.C1CommandLink8.ToolTipText = resources.GetString("C1CommandLink8.ToolTipText")
        '
        'PrintPassangers_MenuItem
        '
        Me.PrintPassangers_MenuItem.Category = resources.GetString("PrintPassangers_MenuItem.Category")
        Me.PrintPassangers_MenuItem.Image = CType(resources.GetObject("PrintPassangers_MenuItem.Image"), System.Drawing.Image)
        Me.PrintPassangers_MenuItem.Name = "PrintPassangers_MenuItem"
        Me.PrintPassangers_MenuItem.Text = resources.GetString("PrintPassangers_MenuItem.Text")
        Me.PrintPassangers_MenuItem.ToolTipText = resources.GetString("PrintPassangers_MenuItem.ToolTipText")
        '
        'PrintPassangersButton
        '
        Me.PrintPassangersButton.AccessibleDescription = resources.GetString("PrintPassangersButton.AccessibleDescription")
        Me.PrintPassangersButton.AccessibleName = resources.GetString("PrintPassangersButton.AccessibleName")
        Me.PrintPassangersButton.Anchor = CType(resources.GetObject("PrintPassangersButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PrintPassangersButton.BackgroundImage = CType(resources.GetObject("PrintPassangersButton.BackgroundImage"), System.Drawing.Image)
        Me.C1CommandHolder1.SetC1ContextMenu(Me.PrintPassangersButton, Me.PrintPassangerMenu)
        Me.PrintPassangersButton.Dock = CType(resources.GetObject("PrintPassangersButton.Dock"), System.Windows.Forms.DockStyle)
        Me.PrintPassangersButton.Enabled = CType(resources.GetObject("PrintPassangersButton.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.PrintPassangersButton, resources.GetString("PrintPassangersButton.Error"))
        Me.PrintPassangersButton.FlatStyle = CType(resources.GetObject("PrintPassangersButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.PrintPassangersButton.Font = CType(resources.GetObject("PrintPassangersButton.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.PrintPassangersButton, CType(resources.GetObject("PrintPassangersButton.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.PrintPassangersButton, CType(resources.GetObject("PrintPassangersButton.IconPadding"), Integer))
        Me.PrintPassangersButton.Image = CType(resources.GetObject("PrintPassangersButton.Image"), System.Drawing.Image)
        Me.PrintPassangersButton.ImageAlign = CType(resources.GetObject("PrintPassangersButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.PrintPassangersButton.ImageIndex = CType(resources.GetObject("PrintPassangersButton.ImageIndex"), Integer)
        Me.PrintPassangersButton.ImeMode = CType(resources.GetObject("PrintPassangersButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PrintPassangersButton.Location = CType(resources.GetObject("PrintPassangersButton.Location"), System.Drawing.Point)
        Me.PrintPassangersButton.Name = "PrintPassangersButton"
        Me.PrintPassangersButton.RightToLeft = CType(resources.GetObject("PrintPassangersButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PrintPassangersButton.Size = CType(resources.GetObject("PrintPassangersButton.Size"), System.Drawing.Size)
        Me.PrintPassangersButton.TabIndex = CType(resources.GetObject("PrintPassangersButton.TabIndex"), Integer)
        Me.PrintPassangersButton.Tag = ""
        Me.PrintPassangersButton.Text = resources.GetString("PrintPassangersButton.Text")
        Me.PrintPassangersButton.TextAlign = CType(resources.GetObject("PrintPassangersButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.PrintPassangersButton.Visible = CType(resources.GetObject("PrintPassangersButton.Visible"), Boolean)
        '
        'InsuranceDetailDA
        '
        Me.InsuranceDetailDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.InsuranceDetailDA.InsertCommand = Me.SqlInsertCommand2
        Me.InsuranceDetailDA.SelectCommand = Me.SqlSelectCommand2
        Me.InsuranceDetailDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istInsuranceDetail", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("insdet_UniId", "insdet_UniId"), New System.Data.Common.DataColumnMapping("insdet_pass_TechId", "insdet_pass_TechId"), New System.Data.Common.DataColumnMapping("insdet_Name", "insdet_Name"), New System.Data.Common.DataColumnMapping("insdet_PostCode", "insdet_PostCode"), New System.Data.Common.DataColumnMapping("insdet_City", "insdet_City"), New System.Data.Common.DataColumnMapping("insdet_Address", "insdet_Address"), New System.Data.Common.DataColumnMapping("insdet_Country", "insdet_Country"), New System.Data.Common.DataColumnMapping("insdet_DateOfBirth", "insdet_DateOfBirth"), New System.Data.Common.DataColumnMapping("insdet_MaidenName", "insdet_MaidenName"), New System.Data.Common.DataColumnMapping("insdet_Nationality", "insdet_Nationality"), New System.Data.Common.DataColumnMapping("insdet_MotherName", "insdet_MotherName"), New System.Data.Common.DataColumnMapping("insdet_PassportNumber", "insdet_PassportNumber"), New System.Data.Common.DataColumnMapping("insdet_PassportDate", "insdet_PassportDate"), New System.Data.Common.DataColumnMapping("insdet_PassportOrg", "insdet_PassportOrg")})})
        Me.InsuranceDetailDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istInsuranceDetailSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_insdet_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "insdet_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istInsuranceDetailSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
        Call InitializeComponentPart9()
        Call InitializeComponentPart10()
        Call InitializeComponentPart11()
        Call InitializeComponentPart12()
        Call InitializeComponentPart13()
        Call InitializeComponentPart14()
        Call InitializeComponentPart15()
        Call InitializeComponentPart16()

        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsurancePolicyDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdditionView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PolicyCountryView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailCountryView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.ins_CancelDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_CancelDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_TravelDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_TravelDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ins_TrafficPutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_Price, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_PriceBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_GeoDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_GeoDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orig_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.orig_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ins_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.AdditionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ProductView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailTabPage.ResumeLayout(False)
        Me.PassangerDataGroup.ResumeLayout(False)
        CType(Me.detail_age, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insdet_PassportDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.insdet_DateOfBirth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
