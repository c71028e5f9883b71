Option Strict Off
Option Explicit On

Imports System

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBSPWithSupplierRow
        Inherits Global.System.Data.DataRow
        
        Public Property supp_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_ContractPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_CustomerNameColumn) = value
            End Set
        End Property
        
        Public Property supp_CustomerPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_CustomerPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_CustomerPostCodeColumn) = value
            End Set
        End Property
        
        Public Property supp_CustomerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_CustomerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_CustomerCityColumn) = value
            End Set
        End Property
        
        Public Property supp_CustomerAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_CustomerAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_CustomerAddressColumn) = value
            End Set
        End Property
        
        Public Property supp_CustomerCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_CustomerCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_CustomerCountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Sorszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.SorszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.SorszamColumn) = value
            End Set
        End Property
        
        Public Function Isbsp_bsptranstype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_bsptranstype_UniIdColumn)
        End Function
        
        Public Sub Setbsp_bsptranstype_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.bsp_bsptranstype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_FlightTicketNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_FlightTicketNumberColumn)
        End Function
        
        Public Sub Setbsp_FlightTicketNumberNull()
            Me(Me.tableisvBSPWithSupplier.bsp_FlightTicketNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_AirlineCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_AirlineCodeColumn)
        End Function
        
        Public Sub Setbsp_AirlineCodeNull()
            Me(Me.tableisvBSPWithSupplier.bsp_AirlineCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_IATACodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_IATACodeColumn)
        End Function
        
        Public Sub Setbsp_IATACodeNull()
            Me(Me.tableisvBSPWithSupplier.bsp_IATACodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_PriceNetNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_PriceNetColumn)
        End Function
        
        Public Sub Setbsp_PriceNetNull()
            Me(Me.tableisvBSPWithSupplier.bsp_PriceNetColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_PriceGrossColumn)
        End Function
        
        Public Sub Setbsp_PriceGrossNull()
            Me(Me.tableisvBSPWithSupplier.bsp_PriceGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_QUALARAPriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_QUALARAPriceGrossColumn)
        End Function
        
        Public Sub Setbsp_QUALARAPriceGrossNull()
            Me(Me.tableisvBSPWithSupplier.bsp_QUALARAPriceGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_TaxNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_TaxColumn)
        End Function
        
        Public Sub Setbsp_TaxNull()
            Me(Me.tableisvBSPWithSupplier.bsp_TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_CommissionNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_CommissionColumn)
        End Function
        
        Public Sub Setbsp_CommissionNull()
            Me(Me.tableisvBSPWithSupplier.bsp_CommissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_CommissionRateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_CommissionRateColumn)
        End Function
        
        Public Sub Setbsp_CommissionRateNull()
            Me(Me.tableisvBSPWithSupplier.bsp_CommissionRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_MakeoutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_MakeoutDateColumn)
        End Function
        
        Public Sub Setbsp_MakeoutDateNull()
            Me(Me.tableisvBSPWithSupplier.bsp_MakeoutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_QUALARANull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_QUALARAColumn)
        End Function
        
        Public Sub Setbsp_QUALARANull()
            Me(Me.tableisvBSPWithSupplier.bsp_QUALARAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_MonthNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_MonthColumn)
        End Function
        
        Public Sub Setbsp_MonthNull()
            Me(Me.tableisvBSPWithSupplier.bsp_MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_LineNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_LineColumn)
        End Function
        
        Public Sub Setbsp_LineNull()
            Me(Me.tableisvBSPWithSupplier.bsp_LineColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_CancelationPenaltyNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_CancelationPenaltyColumn)
        End Function
        
        Public Sub Setbsp_CancelationPenaltyNull()
            Me(Me.tableisvBSPWithSupplier.bsp_CancelationPenaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbsp_supp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.bsp_supp_UniIdColumn)
        End Function
        
        Public Sub Setbsp_supp_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.bsp_supp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_supptype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_supptype_UniIdColumn)
        End Function
        
        Public Sub Setsupp_supptype_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_supptype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_paymode_UniIdColumn)
        End Function
        
        Public Sub Setsupp_paymode_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_curr_UniIdColumn)
        End Function
        
        Public Sub Setsupp_curr_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_office_UniIdColumn)
        End Function
        
        Public Sub Setsupp_office_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_user_UniIdColumn)
        End Function
        
        Public Sub Setsupp_user_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_client_UniIdColumn)
        End Function
        
        Public Sub Setsupp_client_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_res_TechIdColumn)
        End Function
        
        Public Sub Setsupp_res_TechIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_supp_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_supp_UniId_StornoColumn)
        End Function
        
        Public Sub Setsupp_supp_UniId_StornoNull()
            Me(Me.tableisvBSPWithSupplier.supp_supp_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_NumberColumn)
        End Function
        
        Public Sub Setsupp_NumberNull()
            Me(Me.tableisvBSPWithSupplier.supp_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_OriginalNumberColumn)
        End Function
        
        Public Sub Setsupp_OriginalNumberNull()
            Me(Me.tableisvBSPWithSupplier.supp_OriginalNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_NameColumn)
        End Function
        
        Public Sub Setsupp_NameNull()
            Me(Me.tableisvBSPWithSupplier.supp_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_PostCodeColumn)
        End Function
        
        Public Sub Setsupp_PostCodeNull()
            Me(Me.tableisvBSPWithSupplier.supp_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_CityColumn)
        End Function
        
        Public Sub Setsupp_CityNull()
            Me(Me.tableisvBSPWithSupplier.supp_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_AddressColumn)
        End Function
        
        Public Sub Setsupp_AddressNull()
            Me(Me.tableisvBSPWithSupplier.supp_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_country_UniIdColumn)
        End Function
        
        Public Sub Setsupp_country_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_MakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_MakeOutDateNull()
            Me(Me.tableisvBSPWithSupplier.supp_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalMakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_OriginalMakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_OriginalMakeOutDateNull()
            Me(Me.tableisvBSPWithSupplier.supp_OriginalMakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_FulFilmentDateColumn)
        End Function
        
        Public Sub Setsupp_FulFilmentDateNull()
            Me(Me.tableisvBSPWithSupplier.supp_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_DeadlineDateColumn)
        End Function
        
        Public Sub Setsupp_DeadlineDateNull()
            Me(Me.tableisvBSPWithSupplier.supp_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_PaymentDateColumn)
        End Function
        
        Public Sub Setsupp_PaymentDateNull()
            Me(Me.tableisvBSPWithSupplier.supp_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_TripDateFromColumn)
        End Function
        
        Public Sub Setsupp_TripDateFromNull()
            Me(Me.tableisvBSPWithSupplier.supp_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_TripDateToColumn)
        End Function
        
        Public Sub Setsupp_TripDateToNull()
            Me(Me.tableisvBSPWithSupplier.supp_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_PriceColumn)
        End Function
        
        Public Sub Setsupp_PriceNull()
            Me(Me.tableisvBSPWithSupplier.supp_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_PriceHUFColumn)
        End Function
        
        Public Sub Setsupp_PriceHUFNull()
            Me(Me.tableisvBSPWithSupplier.supp_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setsupp_CurrRateFulFillNull()
            Me(Me.tableisvBSPWithSupplier.supp_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setsupp_CurrRatePaymentNull()
            Me(Me.tableisvBSPWithSupplier.supp_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_CommentHeaderColumn)
        End Function
        
        Public Sub Setsupp_CommentHeaderNull()
            Me(Me.tableisvBSPWithSupplier.supp_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalInvoicePdfFileNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_OriginalInvoicePdfFileNameColumn)
        End Function
        
        Public Sub Setsupp_OriginalInvoicePdfFileNameNull()
            Me(Me.tableisvBSPWithSupplier.supp_OriginalInvoicePdfFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_PackageColumn)
        End Function
        
        Public Sub Setsupp_PackageNull()
            Me(Me.tableisvBSPWithSupplier.supp_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_StornoDateColumn)
        End Function
        
        Public Sub Setsupp_StornoDateNull()
            Me(Me.tableisvBSPWithSupplier.supp_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_DeliveredColumn)
        End Function
        
        Public Sub Setsupp_DeliveredNull()
            Me(Me.tableisvBSPWithSupplier.supp_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_DeliveredDateColumn)
        End Function
        
        Public Sub Setsupp_DeliveredDateNull()
            Me(Me.tableisvBSPWithSupplier.supp_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_PositionNumberColumn)
        End Function
        
        Public Sub Setsupp_PositionNumberNull()
            Me(Me.tableisvBSPWithSupplier.supp_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_GeneratedColumn)
        End Function
        
        Public Sub Setsupp_GeneratedNull()
            Me(Me.tableisvBSPWithSupplier.supp_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_PremiumColumn)
        End Function
        
        Public Sub Setsupp_PremiumNull()
            Me(Me.tableisvBSPWithSupplier.supp_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_VATClosedColumn)
        End Function
        
        Public Sub Setsupp_VATClosedNull()
            Me(Me.tableisvBSPWithSupplier.supp_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_VATDateColumn)
        End Function
        
        Public Sub Setsupp_VATDateNull()
            Me(Me.tableisvBSPWithSupplier.supp_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_office_TechId_CostNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_office_TechId_CostColumn)
        End Function
        
        Public Sub Setsupp_office_TechId_CostNull()
            Me(Me.tableisvBSPWithSupplier.supp_office_TechId_CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VerifiedNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_VerifiedColumn)
        End Function
        
        Public Sub Setsupp_VerifiedNull()
            Me(Me.tableisvBSPWithSupplier.supp_VerifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_pretence_UniIdColumn)
        End Function
        
        Public Sub Setsupp_pretence_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DetailedNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_DetailedColumn)
        End Function
        
        Public Sub Setsupp_DetailedNull()
            Me(Me.tableisvBSPWithSupplier.supp_DetailedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VAT_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_VAT_UniIdColumn)
        End Function
        
        Public Sub Setsupp_VAT_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_VAT_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_NetPriceColumn)
        End Function
        
        Public Sub Setsupp_NetPriceNull()
            Me(Me.tableisvBSPWithSupplier.supp_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_VATPriceColumn)
        End Function
        
        Public Sub Setsupp_VATPriceNull()
            Me(Me.tableisvBSPWithSupplier.supp_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PremiumPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_PremiumPriceColumn)
        End Function
        
        Public Sub Setsupp_PremiumPriceNull()
            Me(Me.tableisvBSPWithSupplier.supp_PremiumPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_confirmed_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_confirmed_user_TechIdColumn)
        End Function
        
        Public Sub Setsupp_confirmed_user_TechIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_confirmed_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_ConfirmedDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_ConfirmedDateColumn)
        End Function
        
        Public Sub Setsupp_ConfirmedDateNull()
            Me(Me.tableisvBSPWithSupplier.supp_ConfirmedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_MainPassangerNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_MainPassangerColumn)
        End Function
        
        Public Sub Setsupp_MainPassangerNull()
            Me(Me.tableisvBSPWithSupplier.supp_MainPassangerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_ContractPriceColumn)
        End Function
        
        Public Sub Setsupp_ContractPriceNull()
            Me(Me.tableisvBSPWithSupplier.supp_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_CustomerNameColumn)
        End Function
        
        Public Sub Setsupp_CustomerNameNull()
            Me(Me.tableisvBSPWithSupplier.supp_CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CustomerPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_CustomerPostCodeColumn)
        End Function
        
        Public Sub Setsupp_CustomerPostCodeNull()
            Me(Me.tableisvBSPWithSupplier.supp_CustomerPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CustomerCityNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_CustomerCityColumn)
        End Function
        
        Public Sub Setsupp_CustomerCityNull()
            Me(Me.tableisvBSPWithSupplier.supp_CustomerCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CustomerAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_CustomerAddressColumn)
        End Function
        
        Public Sub Setsupp_CustomerAddressNull()
            Me(Me.tableisvBSPWithSupplier.supp_CustomerAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CustomerCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.supp_CustomerCountry_UniIdColumn)
        End Function
        
        Public Sub Setsupp_CustomerCountry_UniIdNull()
            Me(Me.tableisvBSPWithSupplier.supp_CustomerCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSorszamNull() As Boolean
            Return Me.IsNull(Me.tableisvBSPWithSupplier.SorszamColumn)
        End Function
        
    End Class
    
End Class
