Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istBookKeepingConfigRow
        Inherits Global.System.Data.DataRow
        
        Private tableistBookKeepingConfig As istBookKeepingConfigDataTable
        
        Public Property bookcfg_AdvanceCredit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_AdvanceCreditColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_AdvanceCreditColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_InsuranceOnReservation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_InsuranceOnReservationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_InsuranceOnReservationColumn) = value
            End Set
        End Property
        
        Public Function Isbookcfg_CustomerNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_CustomerColumn)
        End Function
        
        Public Sub Setbookcfg_CustomerNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_CustomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_Customer_TNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_Customer_TColumn)
        End Function
        
        Public Sub Setbookcfg_Customer_TNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_Customer_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_Customer_ElseNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_Customer_ElseColumn)
        End Function
        
        Public Sub Setbookcfg_Customer_ElseNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_Customer_ElseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_AdvanceNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_AdvanceColumn)
        End Function
        
        Public Sub Setbookcfg_AdvanceNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_AdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_Advance_TNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_Advance_TColumn)
        End Function
        
        Public Sub Setbookcfg_Advance_TNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_Advance_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_Advance_KNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_Advance_KColumn)
        End Function
        
        Public Sub Setbookcfg_Advance_KNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_Advance_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_Advance_AFANull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_Advance_AFAColumn)
        End Function
        
        Public Sub Setbookcfg_Advance_AFANull()
            Me(Me.tableistBookKeepingConfig.bookcfg_Advance_AFAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalCustomerNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalCustomerNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalCustomer_TNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomer_TColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalCustomer_TNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomer_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalCustomerRepr_TNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerRepr_TColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalCustomerRepr_TNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerRepr_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalAdvanceNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalAdvance_TNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_TColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalAdvance_TNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalAdvance_KNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_KColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalAdvance_KNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalAdvance_AFANull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_AFAColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalAdvance_AFANull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_AFAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalAdvanceRepr_TNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceRepr_TColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalAdvanceRepr_TNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceRepr_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SupplierColumn)
        End Function
        
        Public Sub Setbookcfg_SupplierNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SupplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalSupplierNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplierColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalSupplierNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalSupplier_TNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplier_TColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalSupplier_TNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplier_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_InvoiceOrBookingReferenceNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_InvoiceOrBookingReferenceColumn)
        End Function
        
        Public Sub Setbookcfg_InvoiceOrBookingReferenceNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_InvoiceOrBookingReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_CheckBeforeNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_CheckBeforeColumn)
        End Function
        
        Public Sub Setbookcfg_CheckBeforeNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_CheckBeforeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_CloseAfterNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_CloseAfterColumn)
        End Function
        
        Public Sub Setbookcfg_CloseAfterNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_CloseAfterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SettlementInteriorNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SettlementInteriorColumn)
        End Function
        
        Public Sub Setbookcfg_SettlementInteriorNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SettlementInteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SettlementInterior_TNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SettlementInterior_TColumn)
        End Function
        
        Public Sub Setbookcfg_SettlementInterior_TNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SettlementInterior_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SettlementExteriorNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SettlementExteriorColumn)
        End Function
        
        Public Sub Setbookcfg_SettlementExteriorNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SettlementExteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SettlementExterior_TNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SettlementExterior_TColumn)
        End Function
        
        Public Sub Setbookcfg_SettlementExterior_TNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SettlementExterior_TColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_CustomerRegisterBookNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_CustomerRegisterBookColumn)
        End Function
        
        Public Sub Setbookcfg_CustomerRegisterBookNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_CustomerRegisterBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalCustomerRegisterBookNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerRegisterBookColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalCustomerRegisterBookNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerRegisterBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_AdvanceRegisterBookNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_AdvanceRegisterBookColumn)
        End Function
        
        Public Sub Setbookcfg_AdvanceRegisterBookNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_AdvanceRegisterBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalAdvanceRegisterBookNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceRegisterBookColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalAdvanceRegisterBookNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceRegisterBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SupplierRegisterBookNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SupplierRegisterBookColumn)
        End Function
        
        Public Sub Setbookcfg_SupplierRegisterBookNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SupplierRegisterBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_ExternalSupplierRegisterBookNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplierRegisterBookColumn)
        End Function
        
        Public Sub Setbookcfg_ExternalSupplierRegisterBookNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplierRegisterBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SettlementInteriorRegisterBookNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SettlementInteriorRegisterBookColumn)
        End Function
        
        Public Sub Setbookcfg_SettlementInteriorRegisterBookNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SettlementInteriorRegisterBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SettlementExteriorRegisterBookNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SettlementExteriorRegisterBookColumn)
        End Function
        
        Public Sub Setbookcfg_SettlementExteriorRegisterBookNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SettlementExteriorRegisterBookColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_CustomerFlightTicketNumberNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_CustomerFlightTicketNumberColumn)
        End Function
        
        Public Sub Setbookcfg_CustomerFlightTicketNumberNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_CustomerFlightTicketNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_CustomerTaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_CustomerTaxNumberColumn)
        End Function
        
        Public Sub Setbookcfg_CustomerTaxNumberNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_CustomerTaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_CustomerRegFeeNumberNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_CustomerRegFeeNumberColumn)
        End Function
        
        Public Sub Setbookcfg_CustomerRegFeeNumberNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_CustomerRegFeeNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SupplierFlightTicketNumberNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SupplierFlightTicketNumberColumn)
        End Function
        
        Public Sub Setbookcfg_SupplierFlightTicketNumberNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SupplierFlightTicketNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SupplierTaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SupplierTaxNumberColumn)
        End Function
        
        Public Sub Setbookcfg_SupplierTaxNumberNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SupplierTaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SupplierOutFlightTicketNumberNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SupplierOutFlightTicketNumberColumn)
        End Function
        
        Public Sub Setbookcfg_SupplierOutFlightTicketNumberNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SupplierOutFlightTicketNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_SupplierOutTaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_SupplierOutTaxNumberColumn)
        End Function
        
        Public Sub Setbookcfg_SupplierOutTaxNumberNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_SupplierOutTaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_AdvanceCreditNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_AdvanceCreditColumn)
        End Function
        
        Public Sub Setbookcfg_AdvanceCreditNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_AdvanceCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbookcfg_InsuranceOnReservationNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeepingConfig.bookcfg_InsuranceOnReservationColumn)
        End Function
        
        Public Sub Setbookcfg_InsuranceOnReservationNull()
            Me(Me.tableistBookKeepingConfig.bookcfg_InsuranceOnReservationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class istBookKeepingConfigRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istBookKeepingConfigRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istBookKeepingConfigRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istBookKeepingConfigRow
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
End Class
