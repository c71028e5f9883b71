Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class isvInsuranceRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''Set inscomm_insprod_UniId to DBNull.
        '''</summary>
        Public Sub Setinscomm_insprod_UniIdNull()
            Me(Me.tableisvInsurance.inscomm_insprod_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the inscomm_Commission column contains a null value.
        '''</summary>
        Public Function Isinscomm_CommissionNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.inscomm_CommissionColumn)
        End Function
        
        '''<summary>
        '''Set inscomm_Commission to DBNull.
        '''</summary>
        Public Sub Setinscomm_CommissionNull()
            Me(Me.tableisvInsurance.inscomm_CommissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the inscomm_Charge column contains a null value.
        '''</summary>
        Public Function Isinscomm_ChargeNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.inscomm_ChargeColumn)
        End Function
        
        '''<summary>
        '''Set inscomm_Charge to DBNull.
        '''</summary>
        Public Sub Setinscomm_ChargeNull()
            Me(Me.tableisvInsurance.inscomm_ChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_SysActive column contains a null value.
        '''</summary>
        Public Function Isinsprod_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_SysActiveColumn)
        End Function
        
        '''<summary>
        '''Set insprod_SysActive to DBNull.
        '''</summary>
        Public Sub Setinsprod_SysActiveNull()
            Me(Me.tableisvInsurance.insprod_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_insco_TechId column contains a null value.
        '''</summary>
        Public Function Isinsprod_insco_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_insco_TechIdColumn)
        End Function
        
        '''<summary>
        '''Set insprod_insco_TechId to DBNull.
        '''</summary>
        Public Sub Setinsprod_insco_TechIdNull()
            Me(Me.tableisvInsurance.insprod_insco_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the inspord_insgeo_UniId column contains a null value.
        '''</summary>
        Public Function Isinspord_insgeo_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.inspord_insgeo_UniIdColumn)
        End Function
        
        '''<summary>
        '''Set inspord_insgeo_UniId to DBNull.
        '''</summary>
        Public Sub Setinspord_insgeo_UniIdNull()
            Me(Me.tableisvInsurance.inspord_insgeo_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_Name column contains a null value.
        '''</summary>
        Public Function Isinsprod_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_NameColumn)
        End Function
        
        '''<summary>
        '''Set insprod_Name to DBNull.
        '''</summary>
        Public Sub Setinsprod_NameNull()
            Me(Me.tableisvInsurance.insprod_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_Code column contains a null value.
        '''</summary>
        Public Function Isinsprod_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_CodeColumn)
        End Function
        
        '''<summary>
        '''Set insprod_Code to DBNull.
        '''</summary>
        Public Sub Setinsprod_CodeNull()
            Me(Me.tableisvInsurance.insprod_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_Single column contains a null value.
        '''</summary>
        Public Function Isinsprod_SingleNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_SingleColumn)
        End Function
        
        '''<summary>
        '''Set insprod_Single to DBNull.
        '''</summary>
        Public Sub Setinsprod_SingleNull()
            Me(Me.tableisvInsurance.insprod_SingleColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_Family column contains a null value.
        '''</summary>
        Public Function Isinsprod_FamilyNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_FamilyColumn)
        End Function
        
        '''<summary>
        '''Set insprod_Family to DBNull.
        '''</summary>
        Public Sub Setinsprod_FamilyNull()
            Me(Me.tableisvInsurance.insprod_FamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_Group column contains a null value.
        '''</summary>
        Public Function Isinsprod_GroupNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_GroupColumn)
        End Function
        
        '''<summary>
        '''Set insprod_Group to DBNull.
        '''</summary>
        Public Sub Setinsprod_GroupNull()
            Me(Me.tableisvInsurance.insprod_GroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_MinimumStrength column contains a null value.
        '''</summary>
        Public Function Isinsprod_MinimumStrengthNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_MinimumStrengthColumn)
        End Function
        
        '''<summary>
        '''Set insprod_MinimumStrength to DBNull.
        '''</summary>
        Public Sub Setinsprod_MinimumStrengthNull()
            Me(Me.tableisvInsurance.insprod_MinimumStrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_MaximumStrength column contains a null value.
        '''</summary>
        Public Function Isinsprod_MaximumStrengthNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_MaximumStrengthColumn)
        End Function
        
        '''<summary>
        '''Set insprod_MaximumStrength to DBNull.
        '''</summary>
        Public Sub Setinsprod_MaximumStrengthNull()
            Me(Me.tableisvInsurance.insprod_MaximumStrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_MinimumDays column contains a null value.
        '''</summary>
        Public Function Isinsprod_MinimumDaysNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_MinimumDaysColumn)
        End Function
        
        '''<summary>
        '''Set insprod_MinimumDays to DBNull.
        '''</summary>
        Public Sub Setinsprod_MinimumDaysNull()
            Me(Me.tableisvInsurance.insprod_MinimumDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_MaximumDays column contains a null value.
        '''</summary>
        Public Function Isinsprod_MaximumDaysNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_MaximumDaysColumn)
        End Function
        
        '''<summary>
        '''Set insprod_MaximumDays to DBNull.
        '''</summary>
        Public Sub Setinsprod_MaximumDaysNull()
            Me(Me.tableisvInsurance.insprod_MaximumDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_MinimumAge column contains a null value.
        '''</summary>
        Public Function Isinsprod_MinimumAgeNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_MinimumAgeColumn)
        End Function
        
        '''<summary>
        '''Set insprod_MinimumAge to DBNull.
        '''</summary>
        Public Sub Setinsprod_MinimumAgeNull()
            Me(Me.tableisvInsurance.insprod_MinimumAgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_MaximumAge column contains a null value.
        '''</summary>
        Public Function Isinsprod_MaximumAgeNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_MaximumAgeColumn)
        End Function
        
        '''<summary>
        '''Set insprod_MaximumAge to DBNull.
        '''</summary>
        Public Sub Setinsprod_MaximumAgeNull()
            Me(Me.tableisvInsurance.insprod_MaximumAgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_OrderBy column contains a null value.
        '''</summary>
        Public Function Isinsprod_OrderByNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_OrderByColumn)
        End Function
        
        '''<summary>
        '''Set insprod_OrderBy to DBNull.
        '''</summary>
        Public Sub Setinsprod_OrderByNull()
            Me(Me.tableisvInsurance.insprod_OrderByColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_DateFrom column contains a null value.
        '''</summary>
        Public Function Isinsprod_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_DateFromColumn)
        End Function
        
        '''<summary>
        '''Set insprod_DateFrom to DBNull.
        '''</summary>
        Public Sub Setinsprod_DateFromNull()
            Me(Me.tableisvInsurance.insprod_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_DateTo column contains a null value.
        '''</summary>
        Public Function Isinsprod_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_DateToColumn)
        End Function
        
        '''<summary>
        '''Set insprod_DateTo to DBNull.
        '''</summary>
        Public Sub Setinsprod_DateToNull()
            Me(Me.tableisvInsurance.insprod_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_Manual column contains a null value.
        '''</summary>
        Public Function Isinsprod_ManualNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_ManualColumn)
        End Function
        
        '''<summary>
        '''Set insprod_Manual to DBNull.
        '''</summary>
        Public Sub Setinsprod_ManualNull()
            Me(Me.tableisvInsurance.insprod_ManualColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_Auto column contains a null value.
        '''</summary>
        Public Function Isinsprod_AutoNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_AutoColumn)
        End Function
        
        '''<summary>
        '''Set insprod_Auto to DBNull.
        '''</summary>
        Public Sub Setinsprod_AutoNull()
            Me(Me.tableisvInsurance.insprod_AutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_ChildNumber column contains a null value.
        '''</summary>
        Public Function Isinsprod_ChildNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_ChildNumberColumn)
        End Function
        
        '''<summary>
        '''Set insprod_ChildNumber to DBNull.
        '''</summary>
        Public Sub Setinsprod_ChildNumberNull()
            Me(Me.tableisvInsurance.insprod_ChildNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_ChildMinAge column contains a null value.
        '''</summary>
        Public Function Isinsprod_ChildMinAgeNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_ChildMinAgeColumn)
        End Function
        
        '''<summary>
        '''Set insprod_ChildMinAge to DBNull.
        '''</summary>
        Public Sub Setinsprod_ChildMinAgeNull()
            Me(Me.tableisvInsurance.insprod_ChildMinAgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_ChildMaxAge column contains a null value.
        '''</summary>
        Public Function Isinsprod_ChildMaxAgeNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_ChildMaxAgeColumn)
        End Function
        
        '''<summary>
        '''Set insprod_ChildMaxAge to DBNull.
        '''</summary>
        Public Sub Setinsprod_ChildMaxAgeNull()
            Me(Me.tableisvInsurance.insprod_ChildMaxAgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_IsFreq column contains a null value.
        '''</summary>
        Public Function Isinsprod_IsFreqNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_IsFreqColumn)
        End Function
        
        '''<summary>
        '''Set insprod_IsFreq to DBNull.
        '''</summary>
        Public Sub Setinsprod_IsFreqNull()
            Me(Me.tableisvInsurance.insprod_IsFreqColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_Frequency column contains a null value.
        '''</summary>
        Public Function Isinsprod_FrequencyNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_FrequencyColumn)
        End Function
        
        '''<summary>
        '''Set insprod_Frequency to DBNull.
        '''</summary>
        Public Sub Setinsprod_FrequencyNull()
            Me(Me.tableisvInsurance.insprod_FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_NameOnPolicy column contains a null value.
        '''</summary>
        Public Function Isinsprod_NameOnPolicyNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_NameOnPolicyColumn)
        End Function
        
        '''<summary>
        '''Set insprod_NameOnPolicy to DBNull.
        '''</summary>
        Public Sub Setinsprod_NameOnPolicyNull()
            Me(Me.tableisvInsurance.insprod_NameOnPolicyColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_DeliveryCode column contains a null value.
        '''</summary>
        Public Function Isinsprod_DeliveryCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_DeliveryCodeColumn)
        End Function
        
        '''<summary>
        '''Set insprod_DeliveryCode to DBNull.
        '''</summary>
        Public Sub Setinsprod_DeliveryCodeNull()
            Me(Me.tableisvInsurance.insprod_DeliveryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the insprod_ColombusCode column contains a null value.
        '''</summary>
        Public Function Isinsprod_ColombusCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.insprod_ColombusCodeColumn)
        End Function
        
        '''<summary>
        '''Set insprod_ColombusCode to DBNull.
        '''</summary>
        Public Sub Setinsprod_ColombusCodeNull()
            Me(Me.tableisvInsurance.insprod_ColombusCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the kieg_bizt_price column contains a null value.
        '''</summary>
        Public Function Iskieg_bizt_priceNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.kieg_bizt_priceColumn)
        End Function
        
        '''<summary>
        '''Set kieg_bizt_price to DBNull.
        '''</summary>
        Public Sub Setkieg_bizt_priceNull()
            Me(Me.tableisvInsurance.kieg_bizt_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the kieg_sport_price column contains a null value.
        '''</summary>
        Public Function Iskieg_sport_priceNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.kieg_sport_priceColumn)
        End Function
        
        '''<summary>
        '''Set kieg_sport_price to DBNull.
        '''</summary>
        Public Sub Setkieg_sport_priceNull()
            Me(Me.tableisvInsurance.kieg_sport_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the jutalek column contains a null value.
        '''</summary>
        Public Function IsjutalekNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.jutalekColumn)
        End Function
        
        '''<summary>
        '''Set jutalek to DBNull.
        '''</summary>
        Public Sub SetjutalekNull()
            Me(Me.tableisvInsurance.jutalekColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the koltseg column contains a null value.
        '''</summary>
        Public Function IskoltsegNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.koltsegColumn)
        End Function
        
        '''<summary>
        '''Set koltseg to DBNull.
        '''</summary>
        Public Sub SetkoltsegNull()
            Me(Me.tableisvInsurance.koltsegColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the Ertekesito column contains a null value.
        '''</summary>
        Public Function IsErtekesitoNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ErtekesitoColumn)
        End Function
        
        '''<summary>
        '''Set Ertekesito to DBNull.
        '''</summary>
        Public Sub SetErtekesitoNull()
            Me(Me.tableisvInsurance.ErtekesitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the FirstPassenger column contains a null value.
        '''</summary>
        Public Function IsFirstPassengerNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.FirstPassengerColumn)
        End Function
        
        '''<summary>
        '''Set FirstPassenger to DBNull.
        '''</summary>
        Public Sub SetFirstPassengerNull()
            Me(Me.tableisvInsurance.FirstPassengerColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the auto_extra column contains a null value.
        '''</summary>
        Public Function Isauto_extraNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.auto_extraColumn)
        End Function
        
        '''<summary>
        '''Set auto_extra to DBNull.
        '''</summary>
        Public Sub Setauto_extraNull()
            Me(Me.tableisvInsurance.auto_extraColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the auto_extra_ossz column contains a null value.
        '''</summary>
        Public Function Isauto_extra_osszNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.auto_extra_osszColumn)
        End Function
        
        '''<summary>
        '''Set auto_extra_ossz to DBNull.
        '''</summary>
        Public Sub Setauto_extra_osszNull()
            Me(Me.tableisvInsurance.auto_extra_osszColumn) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets whether the Monogram column contains a null value.
        '''</summary>
        Public Function IsMonogramNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.MonogramColumn)
        End Function
        
        '''<summary>
        '''Set Monogram to DBNull.
        '''</summary>
        Public Sub SetMonogramNull()
            Me(Me.tableisvInsurance.MonogramColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvInsuranceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvInsuranceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvInsuranceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvInsuranceRow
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
    
    Public Delegate Sub PassengerList_PassengerRowChangeEventHandler(ByVal sender As Object, ByVal e As PassengerList_PassengerRowChangeEvent)
    
    Public Delegate Sub PassengerList_ReservationRowChangeEventHandler(ByVal sender As Object, ByVal e As PassengerList_ReservationRowChangeEvent)
    
    Public Delegate Sub PassengerList_RoomTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As PassengerList_RoomTypeRowChangeEvent)
    
    Public Delegate Sub istBookKeepingConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As istBookKeepingConfigRowChangeEvent)
    
    Public Delegate Sub istCenterRowChangeEventHandler(ByVal sender As Object, ByVal e As istCenterRowChangeEvent)
    
    Public Delegate Sub istCurrencyRateRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRateRowChangeEvent)
    
    Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)
    
    Public Delegate Sub istOfficeRowChangeEventHandler(ByVal sender As Object, ByVal e As istOfficeRowChangeEvent)
    
    Public Delegate Sub istReservationPassengerRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationPassengerRowChangeEvent)
    
    Public Delegate Sub istUserRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserRowChangeEvent)
    
    Public Delegate Sub istVATRowChangeEventHandler(ByVal sender As Object, ByVal e As istVATRowChangeEvent)
    
    Public Delegate Sub isvAccomodationContRowChangeEventHandler(ByVal sender As Object, ByVal e As isvAccomodationContRowChangeEvent)
    
    Public Delegate Sub isvAccountVista_CustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As isvAccountVista_CustomerRowChangeEvent)
    
    Public Delegate Sub isvAccountVista_InvoiceDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As isvAccountVista_InvoiceDetailRowChangeEvent)
    
    Public Delegate Sub isvAccountVista_ProgramRowChangeEventHandler(ByVal sender As Object, ByVal e As isvAccountVista_ProgramRowChangeEvent)
    
    Public Delegate Sub isvAccountVista_SupplierDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As isvAccountVista_SupplierDetailRowChangeEvent)
    
    Public Delegate Sub isvAccountVista_SupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As isvAccountVista_SupplierRowChangeEvent)
    
    Public Delegate Sub isvActualReceiptsAtLargeRowChangeEventHandler(ByVal sender As Object, ByVal e As isvActualReceiptsAtLargeRowChangeEvent)
    
    Public Delegate Sub isvAirlineSalesRowChangeEventHandler(ByVal sender As Object, ByVal e As isvAirlineSalesRowChangeEvent)
    
    Public Delegate Sub isvBSPRowChangeEventHandler(ByVal sender As Object, ByVal e As isvBSPRowChangeEvent)
    
    Public Delegate Sub isvBSPWithSupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As isvBSPWithSupplierRowChangeEvent)
    
    Public Delegate Sub isvBrokerageRowChangeEventHandler(ByVal sender As Object, ByVal e As isvBrokerageRowChangeEvent)
    
    Public Delegate Sub isvCashReceiptByOfficeCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As isvCashReceiptByOfficeCurrencyRowChangeEvent)
    
    Public Delegate Sub isvCashReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As isvCashReceiptRowChangeEvent)
    
    Public Delegate Sub isvCashRegisterRowChangeEventHandler(ByVal sender As Object, ByVal e As isvCashRegisterRowChangeEvent)
    
    Public Delegate Sub isvContractMonetaryTransactionsRowChangeEventHandler(ByVal sender As Object, ByVal e As isvContractMonetaryTransactionsRowChangeEvent)
    
    Public Delegate Sub isvCostTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As isvCostTypeRowChangeEvent)
    
    Public Delegate Sub isvFapadTicketRowChangeEventHandler(ByVal sender As Object, ByVal e As isvFapadTicketRowChangeEvent)
    
    Public Delegate Sub isvFlightTicketForeignRowChangeEventHandler(ByVal sender As Object, ByVal e As isvFlightTicketForeignRowChangeEvent)
    
    Public Delegate Sub isvFlightTicketRowChangeEventHandler(ByVal sender As Object, ByVal e As isvFlightTicketRowChangeEvent)
    
    Public Delegate Sub isvFlightTicketStatRowChangeEventHandler(ByVal sender As Object, ByVal e As isvFlightTicketStatRowChangeEvent)
    
    Public Delegate Sub isvFlightsPerPartnerRowChangeEventHandler(ByVal sender As Object, ByVal e As isvFlightsPerPartnerRowChangeEvent)
    
    Public Delegate Sub isvInsuranceInvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInsuranceInvoiceRowChangeEvent)
    
    Public Delegate Sub isvInsuranceOnReservationRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInsuranceOnReservationRowChangeEvent)
    
    Public Delegate Sub isvInsuranceRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInsuranceRowChangeEvent)
    
    Public Delegate Sub isvInvoiceFlightTicketRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInvoiceFlightTicketRowChangeEvent)
    
    Public Delegate Sub isvInvoiceItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInvoiceItemsRowChangeEvent)
    
    Public Delegate Sub isvInvoicePositionRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInvoicePositionRowChangeEvent)
    
    Public Delegate Sub isvInvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInvoiceRowChangeEvent)
    
    Public Delegate Sub isvInvoiceTopCustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInvoiceTopCustomerRowChangeEvent)
    
    Public Delegate Sub isvInvoiceTopSupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInvoiceTopSupplierRowChangeEvent)
    
    Public Delegate Sub isvInvoiceVATRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInvoiceVATRowChangeEvent)
    
    Public Delegate Sub isvListForm_ClientRowChangeEventHandler(ByVal sender As Object, ByVal e As isvListForm_ClientRowChangeEvent)
    
    Public Delegate Sub isvListForm_ReservationRowChangeEventHandler(ByVal sender As Object, ByVal e As isvListForm_ReservationRowChangeEvent)
    
    Public Delegate Sub isvPassengerEmailsRowChangeEventHandler(ByVal sender As Object, ByVal e As isvPassengerEmailsRowChangeEvent)
    
    Public Delegate Sub isvPassengerListRowChangeEventHandler(ByVal sender As Object, ByVal e As isvPassengerListRowChangeEvent)
    
    Public Delegate Sub isvPassengerListSupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As isvPassengerListSupplierRowChangeEvent)
    
    Public Delegate Sub isvPassengerListWithAvailRowChangeEventHandler(ByVal sender As Object, ByVal e As isvPassengerListWithAvailRowChangeEvent)
    
    Public Delegate Sub isvPretenceRowChangeEventHandler(ByVal sender As Object, ByVal e As isvPretenceRowChangeEvent)
    
    Public Delegate Sub isvReservationCashFlowRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationCashFlowRowChangeEvent)
    
    Public Delegate Sub isvReservationDebitRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationDebitRowChangeEvent)
    
    Public Delegate Sub isvReservationDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationDetailRowChangeEvent)
    
    Public Delegate Sub isvReservationInsuranceRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationInsuranceRowChangeEvent)
    
    Public Delegate Sub isvReservationPassengerRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationPassengerRowChangeEvent)
    
    Public Delegate Sub isvReservationRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationRowChangeEvent)
    
    Public Delegate Sub isvReservationServTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationServTypeRowChangeEvent)
    
    Public Delegate Sub isvReservationWithoutInvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationWithoutInvoiceRowChangeEvent)
    
    Public Delegate Sub isvReservationWithoutPremiumNotMadeOutRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationWithoutPremiumNotMadeOutRowChangeEvent)
    
    Public Delegate Sub isvReservationWithoutPremiumRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationWithoutPremiumRowChangeEvent)
    
    Public Delegate Sub isvReservationWithoutSupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As isvReservationWithoutSupplierRowChangeEvent)
    
    Public Delegate Sub isvSettlementRowChangeEventHandler(ByVal sender As Object, ByVal e As isvSettlementRowChangeEvent)
    
    Public Delegate Sub isvStockMoveRowChangeEventHandler(ByVal sender As Object, ByVal e As isvStockMoveRowChangeEvent)
    
    Public Delegate Sub isvStockOwnRowChangeEventHandler(ByVal sender As Object, ByVal e As isvStockOwnRowChangeEvent)
    
    Public Delegate Sub isvStornoInsuranceRowChangeEventHandler(ByVal sender As Object, ByVal e As isvStornoInsuranceRowChangeEvent)
    
    Public Delegate Sub isvSupplierMediaRowChangeEventHandler(ByVal sender As Object, ByVal e As isvSupplierMediaRowChangeEvent)
    
    Public Delegate Sub isvSupplierOnReservationRowChangeEventHandler(ByVal sender As Object, ByVal e As isvSupplierOnReservationRowChangeEvent)
    
    Public Delegate Sub isvSupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As isvSupplierRowChangeEvent)
    
    Public Delegate Sub isvSupplierVATRowChangeEventHandler(ByVal sender As Object, ByVal e As isvSupplierVATRowChangeEvent)
    
    Public Delegate Sub isvTimeTableRowChangeEventHandler(ByVal sender As Object, ByVal e As isvTimeTableRowChangeEvent)
    
    Public Delegate Sub isvTokenDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As isvTokenDetailRowChangeEvent)
    
    Public Delegate Sub isvTransportContRowChangeEventHandler(ByVal sender As Object, ByVal e As isvTransportContRowChangeEvent)
    
    Public Delegate Sub isvUserRulesRowChangeEventHandler(ByVal sender As Object, ByVal e As isvUserRulesRowChangeEvent)
End Class
