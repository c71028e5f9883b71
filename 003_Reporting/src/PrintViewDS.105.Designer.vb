Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationRow
        Inherits Global.System.Data.DataRow
        
        Public Sub Setclient_TAXNumberNull()
            Me(Me.tableisvReservation.client_TAXNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_BankNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_BankNameColumn)
        End Function
        
        Public Sub Setclient_BankNameNull()
            Me(Me.tableisvReservation.client_BankNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ClientNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_ClientColumn)
        End Function
        
        Public Sub Setclient_ClientNull()
            Me(Me.tableisvReservation.client_ClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_SupplierColumn)
        End Function
        
        Public Sub Setclient_SupplierNull()
            Me(Me.tableisvReservation.client_SupplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ClientBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_ClientBookingCodeColumn)
        End Function
        
        Public Sub Setclient_ClientBookingCodeNull()
            Me(Me.tableisvReservation.client_ClientBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SupplierBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_SupplierBookingCodeColumn)
        End Function
        
        Public Sub Setclient_SupplierBookingCodeNull()
            Me(Me.tableisvReservation.client_SupplierBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_OrganizerColumn)
        End Function
        
        Public Sub Setclient_OrganizerNull()
            Me(Me.tableisvReservation.client_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_ResellerColumn)
        End Function
        
        Public Sub Setclient_ResellerNull()
            Me(Me.tableisvReservation.client_ResellerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_OrganizerAgentColumn)
        End Function
        
        Public Sub Setclient_OrganizerAgentNull()
            Me(Me.tableisvReservation.client_OrganizerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_OrganizerConsigneeColumn)
        End Function
        
        Public Sub Setclient_OrganizerConsigneeNull()
            Me(Me.tableisvReservation.client_OrganizerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_OrganizerMixedColumn)
        End Function
        
        Public Sub Setclient_OrganizerMixedNull()
            Me(Me.tableisvReservation.client_OrganizerMixedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_ResellerAgentColumn)
        End Function
        
        Public Sub Setclient_ResellerAgentNull()
            Me(Me.tableisvReservation.client_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setclient_ResellerConsigneeNull()
            Me(Me.tableisvReservation.client_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_ResellerMixedColumn)
        End Function
        
        Public Sub Setclient_ResellerMixedNull()
            Me(Me.tableisvReservation.client_ResellerMixedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_RepresentationNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_RepresentationColumn)
        End Function
        
        Public Sub Setclient_RepresentationNull()
            Me(Me.tableisvReservation.client_RepresentationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_client_TechIdColumn)
        End Function
        
        Public Sub Setclient_client_TechIdNull()
            Me(Me.tableisvReservation.client_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_CommentColumn)
        End Function
        
        Public Sub Setclient_CommentNull()
            Me(Me.tableisvReservation.client_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_B2CColumn)
        End Function
        
        Public Sub Setclient_B2CNull()
            Me(Me.tableisvReservation.client_B2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_B2BColumn)
        End Function
        
        Public Sub Setclient_B2BNull()
            Me(Me.tableisvReservation.client_B2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ContactNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_ContactNameColumn)
        End Function
        
        Public Sub Setclient_ContactNameNull()
            Me(Me.tableisvReservation.client_ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_ContactPhoneColumn)
        End Function
        
        Public Sub Setclient_ContactPhoneNull()
            Me(Me.tableisvReservation.client_ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_DeliveredColumn)
        End Function
        
        Public Sub Setclient_DeliveredNull()
            Me(Me.tableisvReservation.client_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_airline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_airline_BSPCodeColumn)
        End Function
        
        Public Sub Setclient_airline_BSPCodeNull()
            Me(Me.tableisvReservation.client_airline_BSPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_PCCColumn)
        End Function
        
        Public Sub Setclient_PCCNull()
            Me(Me.tableisvReservation.client_PCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CustomDeadlineNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_CustomDeadlineColumn)
        End Function
        
        Public Sub Setclient_CustomDeadlineNull()
            Me(Me.tableisvReservation.client_CustomDeadlineColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CustomDeadlineDaysNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_CustomDeadlineDaysColumn)
        End Function
        
        Public Sub Setclient_CustomDeadlineDaysNull()
            Me(Me.tableisvReservation.client_CustomDeadlineDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_GuideNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_GuideColumn)
        End Function
        
        Public Sub Setclient_GuideNull()
            Me(Me.tableisvReservation.client_GuideColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_airline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_airline_UniIdColumn)
        End Function
        
        Public Sub Setclient_airline_UniIdNull()
            Me(Me.tableisvReservation.client_airline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isszervezo_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.szervezo_TechIdColumn)
        End Function
        
        Public Sub Setszervezo_TechIdNull()
            Me(Me.tableisvReservation.szervezo_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isszervezo_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.szervezo_NameColumn)
        End Function
        
        Public Sub Setszervezo_NameNull()
            Me(Me.tableisvReservation.szervezo_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_UniIdColumn)
        End Function
        
        Public Sub Setprog_UniIdNull()
            Me(Me.tableisvReservation.prog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_SysActiveColumn)
        End Function
        
        Public Sub Setprog_SysActiveNull()
            Me(Me.tableisvReservation.prog_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_NameColumn)
        End Function
        
        Public Sub Setprog_NameNull()
            Me(Me.tableisvReservation.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_progtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_progtype_UniIdColumn)
        End Function
        
        Public Sub Setprog_progtype_UniIdNull()
            Me(Me.tableisvReservation.prog_progtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_catalog_UniIdColumn)
        End Function
        
        Public Sub Setprog_catalog_UniIdNull()
            Me(Me.tableisvReservation.prog_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_B2BColumn)
        End Function
        
        Public Sub Setprog_B2BNull()
            Me(Me.tableisvReservation.prog_B2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_B2CColumn)
        End Function
        
        Public Sub Setprog_B2CNull()
            Me(Me.tableisvReservation.prog_B2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_CodeColumn)
        End Function
        
        Public Sub Setprog_CodeNull()
            Me(Me.tableisvReservation.prog_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_WebHomePageNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_WebHomePageColumn)
        End Function
        
        Public Sub Setprog_WebHomePageNull()
            Me(Me.tableisvReservation.prog_WebHomePageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_tsNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_tsColumn)
        End Function
        
        Public Sub Setprog_tsNull()
            Me(Me.tableisvReservation.prog_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_organizer_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_organizer_UniIdColumn)
        End Function
        
        Public Sub Setprog_organizer_UniIdNull()
            Me(Me.tableisvReservation.prog_organizer_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_ServiceColumn)
        End Function
        
        Public Sub Setprog_ServiceNull()
            Me(Me.tableisvReservation.prog_ServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_TurnHandlerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_TurnHandlerColumn)
        End Function
        
        Public Sub Setprog_TurnHandlerNull()
            Me(Me.tableisvReservation.prog_TurnHandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_ActiveColumn)
        End Function
        
        Public Sub Setprog_ActiveNull()
            Me(Me.tableisvReservation.prog_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_CommentColumn)
        End Function
        
        Public Sub Setprog_CommentNull()
            Me(Me.tableisvReservation.prog_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_AllowMoreTurnNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_AllowMoreTurnColumn)
        End Function
        
        Public Sub Setprog_AllowMoreTurnNull()
            Me(Me.tableisvReservation.prog_AllowMoreTurnColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_RoundtourNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_RoundtourColumn)
        End Function
        
        Public Sub Setprog_RoundtourNull()
            Me(Me.tableisvReservation.prog_RoundtourColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_UniId_TONull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_UniId_TOColumn)
        End Function
        
        Public Sub Setprog_UniId_TONull()
            Me(Me.tableisvReservation.prog_UniId_TOColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_trag_UniId_TONull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_trag_UniId_TOColumn)
        End Function
        
        Public Sub Setprog_trag_UniId_TONull()
            Me(Me.tableisvReservation.prog_trag_UniId_TOColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSupplyPriceANull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.SupplyPriceAColumn)
        End Function
        
        Public Sub SetSupplyPriceANull()
            Me(Me.tableisvReservation.SupplyPriceAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceANull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.PriceAColumn)
        End Function
        
        Public Sub SetPriceANull()
            Me(Me.tableisvReservation.PriceAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSupplyPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.SupplyPriceColumn)
        End Function
        
        Public Sub SetSupplyPriceNull()
            Me(Me.tableisvReservation.SupplyPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.PriceColumn)
        End Function
        
        Public Sub SetPriceNull()
            Me(Me.tableisvReservation.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.media_UniIdColumn)
        End Function
        
        Public Sub Setmedia_UniIdNull()
            Me(Me.tableisvReservation.media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.media_SysActiveColumn)
        End Function
        
        Public Sub Setmedia_SysActiveNull()
            Me(Me.tableisvReservation.media_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.media_NameColumn)
        End Function
        
        Public Sub Setmedia_NameNull()
            Me(Me.tableisvReservation.media_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPayInNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.PayInColumn)
        End Function
        
        Public Sub SetPayInNull()
            Me(Me.tableisvReservation.PayInColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPayOutNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.PayOutColumn)
        End Function
        
        Public Sub SetPayOutNull()
            Me(Me.tableisvReservation.PayOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUgyintezoNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.UgyintezoColumn)
        End Function
        
        Public Sub SetUgyintezoNull()
            Me(Me.tableisvReservation.UgyintezoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.IrodaColumn)
        End Function
        
        Public Sub SetIrodaNull()
            Me(Me.tableisvReservation.IrodaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPartnerNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.PartnerColumn)
        End Function
        
        Public Sub SetPartnerNull()
            Me(Me.tableisvReservation.PartnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.ProgramColumn)
        End Function
        
        Public Sub SetProgramNull()
            Me(Me.tableisvReservation.ProgramColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProgNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.ProgNameColumn)
        End Function
        
        Public Sub SetProgNameNull()
            Me(Me.tableisvReservation.ProgNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIndulasIdejeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.IndulasIdejeColumn)
        End Function
        
        Public Sub SetIndulasIdejeNull()
            Me(Me.tableisvReservation.IndulasIdejeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsErtekesitoNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.ErtekesitoColumn)
        End Function
        
        Public Sub SetErtekesitoNull()
            Me(Me.tableisvReservation.ErtekesitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMediaNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.MediaColumn)
        End Function
        
        Public Sub SetMediaNull()
            Me(Me.tableisvReservation.MediaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFoglalasszamNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.FoglalasszamColumn)
        End Function
        
        Public Sub SetFoglalasszamNull()
            Me(Me.tableisvReservation.FoglalasszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFoglalasTipusNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.FoglalasTipusColumn)
        End Function
        
        Public Sub SetFoglalasTipusNull()
            Me(Me.tableisvReservation.FoglalasTipusColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFizetendoNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.FizetendoColumn)
        End Function
        
        Public Sub SetFizetendoNull()
            Me(Me.tableisvReservation.FizetendoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRogzitoNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.RogzitoColumn)
        End Function
        
        Public Sub SetRogzitoNull()
            Me(Me.tableisvReservation.RogzitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsErtekesitoIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.ErtekesitoIrodaColumn)
        End Function
        
        Public Sub SetErtekesitoIrodaNull()
            Me(Me.tableisvReservation.ErtekesitoIrodaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzamlazandoNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.SzamlazandoColumn)
        End Function
        
        Public Sub SetSzamlazandoNull()
            Me(Me.tableisvReservation.SzamlazandoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.country_UniIdColumn)
        End Function
        
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableisvReservation.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsUtasletszamNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.UtasletszamColumn)
        End Function
        
        Public Sub SetUtasletszamNull()
            Me(Me.tableisvReservation.UtasletszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsVendegEjszakakNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.VendegEjszakakColumn)
        End Function
        
        Public Sub SetVendegEjszakakNull()
            Me(Me.tableisvReservation.VendegEjszakakColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvReservationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvReservationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvReservationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvReservationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvInsuranceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvInsuranceRowDeleting As isvInsuranceRowChangeEventHandler
        
        Private columnTermek As Global.System.Data.DataColumn
        
        Private columnins_UniId As Global.System.Data.DataColumn
        
        Private columnins_user_TechId As Global.System.Data.DataColumn
        
        Private columnins_office_TechId As Global.System.Data.DataColumn
        
        Private columnins_insprod_UniId As Global.System.Data.DataColumn
        
        Private columnins_client_TechId As Global.System.Data.DataColumn
        
        Private columnins_pass_TechId As Global.System.Data.DataColumn
        
        Private columnins_PaybackNumber As Global.System.Data.DataColumn
        
        Private columnins_insinv_UniId As Global.System.Data.DataColumn
        
        Private columnins_cashrec_UniId As Global.System.Data.DataColumn
        
        Private columnins_LengthenNumber As Global.System.Data.DataColumn
        
        Private columnins_Number As Global.System.Data.DataColumn
        
        Private columnins_Date As Global.System.Data.DataColumn
        
        Private columnins_DateFrom As Global.System.Data.DataColumn
        
        Private columnins_DateTo As Global.System.Data.DataColumn
        
        Private columnins_ClientName As Global.System.Data.DataColumn
        
        Private columnins_ClientPostCode As Global.System.Data.DataColumn
        
        Private columnins_ClientCity As Global.System.Data.DataColumn
        
        Private columnins_ClientAddress As Global.System.Data.DataColumn
        
        Private columnins_ClientCountry_UniId As Global.System.Data.DataColumn
        
        Private columnins_Manual As Global.System.Data.DataColumn
        
        Private columnins_Price As Global.System.Data.DataColumn
        
        Private columnins_PriceBase As Global.System.Data.DataColumn
        
        Private columnins_Comment As Global.System.Data.DataColumn
        
        Private columnins_Storno As Global.System.Data.DataColumn
        
        Private columnins_Printed As Global.System.Data.DataColumn
        
        Private columnins_PrintCount As Global.System.Data.DataColumn
        
        Private columnins_SheetNumber As Global.System.Data.DataColumn
        
        Private columnins_GeoDateFrom As Global.System.Data.DataColumn
        
        Private columnins_GeoDateTo As Global.System.Data.DataColumn
        
        Private columnins_Strength As Global.System.Data.DataColumn
        
        Private columnins_Strength65 As Global.System.Data.DataColumn
        
        Private columnins_Group As Global.System.Data.DataColumn
        
        Private columnins_Destination As Global.System.Data.DataColumn
        
        Private columnins_Lengthen As Global.System.Data.DataColumn
        
        Private columnins_PositionNumber As Global.System.Data.DataColumn
        
        Private columnins_geo_UniId As Global.System.Data.DataColumn
        
        Private columnins_CarPlate As Global.System.Data.DataColumn
        
        Private columnins_TrafficPutDate As Global.System.Data.DataColumn
        
        Private columnins_Paybacked As Global.System.Data.DataColumn
        
        Private columnins_TravelDateFrom As Global.System.Data.DataColumn
        
        Private columnins_TravelDateTo As Global.System.Data.DataColumn
        
        Private columnins_FlightNumber As Global.System.Data.DataColumn
        
        Private columnins_FlightTicketNumber As Global.System.Data.DataColumn
        
        Private columnins_CancelDateFrom As Global.System.Data.DataColumn
        
        Private columnins_CancelDateTo As Global.System.Data.DataColumn
        
        Private columnins_Imported As Global.System.Data.DataColumn
        
        Private columnins_SysActive As Global.System.Data.DataColumn
        
        Private columnins_ts As Global.System.Data.DataColumn
        
        Private columninscomm_UniId As Global.System.Data.DataColumn
        
        Private columninscomm_insprod_UniId As Global.System.Data.DataColumn
        
        Private columninscomm_Commission As Global.System.Data.DataColumn
        
        Private columninscomm_Charge As Global.System.Data.DataColumn
        
        Private columninsprod_UniId As Global.System.Data.DataColumn
        
        Private columninsprod_SysActive As Global.System.Data.DataColumn
        
        Private columninsprod_insco_TechId As Global.System.Data.DataColumn
        
        Private columninspord_insgeo_UniId As Global.System.Data.DataColumn
        
        Private columninsprod_Name As Global.System.Data.DataColumn
        
        Private columninsprod_Code As Global.System.Data.DataColumn
        
        Private columninsprod_Single As Global.System.Data.DataColumn
        
        Private columninsprod_Family As Global.System.Data.DataColumn
        
        Private columninsprod_Group As Global.System.Data.DataColumn
        
        Private columninsprod_MinimumStrength As Global.System.Data.DataColumn
        
        Private columninsprod_MaximumStrength As Global.System.Data.DataColumn
        
        Private columninsprod_MinimumDays As Global.System.Data.DataColumn
        
        Private columninsprod_MaximumDays As Global.System.Data.DataColumn
        
        Private columninsprod_MinimumAge As Global.System.Data.DataColumn
        
        Private columninsprod_MaximumAge As Global.System.Data.DataColumn
        
        Private columninsprod_OrderBy As Global.System.Data.DataColumn
        
        Private columninsprod_DateFrom As Global.System.Data.DataColumn
        
        Private columninsprod_DateTo As Global.System.Data.DataColumn
        
        Private columninsprod_Manual As Global.System.Data.DataColumn
        
        Private columninsprod_Auto As Global.System.Data.DataColumn
        
        Private columninsprod_ChildNumber As Global.System.Data.DataColumn
        
        Private columninsprod_ChildMinAge As Global.System.Data.DataColumn
        
        Private columninsprod_ChildMaxAge As Global.System.Data.DataColumn
        
        Private columninsprod_IsFreq As Global.System.Data.DataColumn
        
        Private columninsprod_Frequency As Global.System.Data.DataColumn
        
        Private columninsprod_NameOnPolicy As Global.System.Data.DataColumn
        
        Private columninsprod_DeliveryCode As Global.System.Data.DataColumn
        
        Private columninsprod_ColombusCode As Global.System.Data.DataColumn
        
        Private columnkieg_bizt_price As Global.System.Data.DataColumn
        
        Private columnkieg_sport_price As Global.System.Data.DataColumn
        
        Private columnjutalek As Global.System.Data.DataColumn
        
        Private columnkoltseg As Global.System.Data.DataColumn
        
        Private columnErtekesito As Global.System.Data.DataColumn
        
        Private columnFirstPassenger As Global.System.Data.DataColumn
        
        Private columnauto_extra As Global.System.Data.DataColumn
        
        Private columnauto_extra_ossz As Global.System.Data.DataColumn
        
        Private columnMonogram As Global.System.Data.DataColumn
    End Class
    
End Class
