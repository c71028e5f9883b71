Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvReservationDetailRow
        Inherits DataRow
        
        Private tableisvReservationDetail As isvReservationDetailDataTable
        
        Public Property resdet_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_accom_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_transgroup_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_transgroup_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_transgroup_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_client_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_unittype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_unittype_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_unittype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_realizeservice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_realizeservice_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_realizeservice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_NameColumn) = value
            End Set
        End Property
        
        Public Property resdet_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_PriceGrossColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_PriceGrossColumn) = value
            End Set
        End Property
        
        Public Property resdet_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_MarginColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_MarginColumn) = value
            End Set
        End Property
        
        Public Property resdet_PriceVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_PriceVATColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_PriceVATColumn) = value
            End Set
        End Property
        
        Public Property resdet_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_BrokerageColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property resdet_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_DiscountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_DiscountColumn) = value
            End Set
        End Property
        
        Public Property resdet_Person() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_PersonColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_PersonColumn) = value
            End Set
        End Property
        
        Public Property resdet_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_AmountColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_AmountColumn) = value
            End Set
        End Property
        
        Public Property resdet_PriceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_PriceSumColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_PriceSumColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_DateFromColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_DateToColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_DateToColumn) = value
            End Set
        End Property
        
        Public Property resdet_supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_supply_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_supply_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_DiscountPercentColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_DiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property resdet_DiscountPercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_DiscountPercentBitColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_DiscountPercentBitColumn) = value
            End Set
        End Property
        
        Public Property resdet_BrokeragePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_BrokeragePercentColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_BrokeragePercentColumn) = value
            End Set
        End Property
        
        Public Property resdet_BrokeragePercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_BrokeragePercentBitColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_BrokeragePercentBitColumn) = value
            End Set
        End Property
        
        Public Property resdet_SupplyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_SupplyPriceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_SupplyPriceColumn) = value
            End Set
        End Property
        
        Public Property resdet_servprice_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_servprice_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_servprice_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_Invoiceable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_InvoiceableColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_InvoiceableColumn) = value
            End Set
        End Property
        
        Public Property resdet_Insured() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_InsuredColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_InsuredColumn) = value
            End Set
        End Property
        
        Public Property resdet_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_GeneratedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property resdet_resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_resturn_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_resturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_accomroomtype_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_accomroomtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_supplycurr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_supplycurr_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_supplycurr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_ForeignName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.resdet_ForeignNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.resdet_ForeignNameColumn) = value
            End Set
        End Property
        
        Public Property Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.AmountColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.AmountColumn) = value
            End Set
        End Property
        
        Public Property roomtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.roomtype_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.roomtype_NameColumn) = value
            End Set
        End Property
        
        Public Property supply_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.supply_NameHunColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.supply_NameHunColumn) = value
            End Set
        End Property
        
        Public Property KiallitasIdeje() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDetail.KiallitasIdejeColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDetail.KiallitasIdejeColumn) = value
            End Set
        End Property
        
        Public Function Isresdet_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_SysActiveColumn)
        End Function
        
        Public Sub Setresdet_SysActiveNull()
            Me(Me.tableisvReservationDetail.resdet_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_res_TechIdColumn)
        End Function
        
        Public Sub Setresdet_res_TechIdNull()
            Me(Me.tableisvReservationDetail.resdet_res_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_progserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_progserv_UniIdColumn)
        End Function
        
        Public Sub Setresdet_progserv_UniIdNull()
            Me(Me.tableisvReservationDetail.resdet_progserv_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_accom_UniIdColumn)
        End Function
        
        Public Sub Setresdet_accom_UniIdNull()
            Me(Me.tableisvReservationDetail.resdet_accom_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_transgroup_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_transgroup_UniIdColumn)
        End Function
        
        Public Sub Setresdet_transgroup_UniIdNull()
            Me(Me.tableisvReservationDetail.resdet_transgroup_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_client_TechIdColumn)
        End Function
        
        Public Sub Setresdet_client_TechIdNull()
            Me(Me.tableisvReservationDetail.resdet_client_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_unittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_unittype_UniIdColumn)
        End Function
        
        Public Sub Setresdet_unittype_UniIdNull()
            Me(Me.tableisvReservationDetail.resdet_unittype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_realizeservice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_realizeservice_TechIdColumn)
        End Function
        
        Public Sub Setresdet_realizeservice_TechIdNull()
            Me(Me.tableisvReservationDetail.resdet_realizeservice_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_NameColumn)
        End Function
        
        Public Sub Setresdet_NameNull()
            Me(Me.tableisvReservationDetail.resdet_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_PriceGrossColumn)
        End Function
        
        Public Sub Setresdet_PriceGrossNull()
            Me(Me.tableisvReservationDetail.resdet_PriceGrossColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_MarginColumn)
        End Function
        
        Public Sub Setresdet_MarginNull()
            Me(Me.tableisvReservationDetail.resdet_MarginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_PriceVATNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_PriceVATColumn)
        End Function
        
        Public Sub Setresdet_PriceVATNull()
            Me(Me.tableisvReservationDetail.resdet_PriceVATColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_BrokerageColumn)
        End Function
        
        Public Sub Setresdet_BrokerageNull()
            Me(Me.tableisvReservationDetail.resdet_BrokerageColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_DiscountColumn)
        End Function
        
        Public Sub Setresdet_DiscountNull()
            Me(Me.tableisvReservationDetail.resdet_DiscountColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_PersonNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_PersonColumn)
        End Function
        
        Public Sub Setresdet_PersonNull()
            Me(Me.tableisvReservationDetail.resdet_PersonColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_AmountNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_AmountColumn)
        End Function
        
        Public Sub Setresdet_AmountNull()
            Me(Me.tableisvReservationDetail.resdet_AmountColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_PriceSumNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_PriceSumColumn)
        End Function
        
        Public Sub Setresdet_PriceSumNull()
            Me(Me.tableisvReservationDetail.resdet_PriceSumColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_DateFromColumn)
        End Function
        
        Public Sub Setresdet_DateFromNull()
            Me(Me.tableisvReservationDetail.resdet_DateFromColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_DateToColumn)
        End Function
        
        Public Sub Setresdet_DateToNull()
            Me(Me.tableisvReservationDetail.resdet_DateToColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_supply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_supply_UniIdColumn)
        End Function
        
        Public Sub Setresdet_supply_UniIdNull()
            Me(Me.tableisvReservationDetail.resdet_supply_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_DiscountPercentColumn)
        End Function
        
        Public Sub Setresdet_DiscountPercentNull()
            Me(Me.tableisvReservationDetail.resdet_DiscountPercentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DiscountPercentBitNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_DiscountPercentBitColumn)
        End Function
        
        Public Sub Setresdet_DiscountPercentBitNull()
            Me(Me.tableisvReservationDetail.resdet_DiscountPercentBitColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_BrokeragePercentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_BrokeragePercentColumn)
        End Function
        
        Public Sub Setresdet_BrokeragePercentNull()
            Me(Me.tableisvReservationDetail.resdet_BrokeragePercentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_BrokeragePercentBitNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_BrokeragePercentBitColumn)
        End Function
        
        Public Sub Setresdet_BrokeragePercentBitNull()
            Me(Me.tableisvReservationDetail.resdet_BrokeragePercentBitColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_SupplyPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDetail.resdet_SupplyPriceColumn)
        End Function
        
    End Class
    
End Class
