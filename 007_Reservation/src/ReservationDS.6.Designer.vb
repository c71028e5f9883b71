Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ReservationDS
    Inherits DataSet
    
    Partial Public Class istReservationDetailDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        Public Event istReservationDetailRowChanging As istReservationDetailRowChangeEventHandler
        
        Public Event istReservationDetailRowDeleting As istReservationDetailRowChangeEventHandler
        
        Public Event istReservationDetailRowDeleted As istReservationDetailRowChangeEventHandler
        
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istReservationDetailRowChanging(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istReservationDetailRowDeleted(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istReservationDetailRowDeleting(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
        End Sub
        
        Public Sub RemoveistReservationDetailRow(ByVal row As istReservationDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istReservationDetailRow
        Inherits DataRow
        
        Private tableistReservationDetail As istReservationDetailDataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationDetail = CType(Me.Table,istReservationDetailDataTable)
        End Sub
        
        Public Property resdet_UniId() As Integer
            Get
                Return CType(Me(Me.tableistReservationDetail.resdet_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_SysActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property resdet_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_res_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_progserv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_transgroup_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_client_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_unittype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_realizeservice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_NameColumn) = value
            End Set
        End Property
        
        Public Property resdet_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceGrossColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PriceGrossColumn) = value
            End Set
        End Property
        
        Public Property resdet_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_MarginColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_MarginColumn) = value
            End Set
        End Property
        
        Public Property resdet_PriceVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceVATColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PriceVATColumn) = value
            End Set
        End Property
        
        Public Property resdet_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokerageColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property resdet_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountColumn) = value
            End Set
        End Property
        
        Public Property resdet_Person() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PersonColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PersonColumn) = value
            End Set
        End Property
        
        Public Property resdet_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_AmountColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_AmountColumn) = value
            End Set
        End Property
        
        Public Property resdet_PriceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceSumColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PriceSumColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DateFromColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DateToColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DateToColumn) = value
            End Set
        End Property
        
        Public Property resdet_UniId_DataSet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_UniId_DataSetColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_UniId_DataSetColumn) = value
            End Set
        End Property
        
        Public Property resdet_DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property resdet_DiscountPercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn) = value
            End Set
        End Property
        
        Public Property resdet_BrokeragePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn) = value
            End Set
        End Property
        
        Public Property resdet_BrokeragePercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn) = value
            End Set
        End Property
        
        Public Property resdet_SupplyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn) = value
            End Set
        End Property
        
        Public Property resdet_servprice_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_ForeignName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_ForeignNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_ForeignNameColumn) = value
            End Set
        End Property
        
        Public Property resdet_Invoiceable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_InvoiceableColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_InvoiceableColumn) = value
            End Set
        End Property
        
        Public Property resdet_Insured() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_InsuredColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_InsuredColumn) = value
            End Set
        End Property
        
        Public Property resdet_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_GeneratedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property resdet_supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_Room() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_RoomColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_RoomColumn) = value
            End Set
        End Property
        
        Public Property resdet_accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_resturn_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_resturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property accom_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.accom_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.accom_NameColumn) = value
            End Set
        End Property
        
        Public Property accom_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.accom_CodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.accom_CodeColumn) = value
            End Set
        End Property
        
        Public Property accom_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.accom_PostCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.accom_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property accom_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.accom_AddressColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.accom_AddressColumn) = value
            End Set
        End Property
        
        Public Property accom_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.accom_PhoneColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.accom_PhoneColumn) = value
            End Set
        End Property
        
        Public Property progserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.progserv_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.progserv_NameColumn) = value
            End Set
        End Property
        
        Public Property progserv_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.progserv_client_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.progserv_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property progserv_client_TechIdAccomodation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.progserv_client_TechIdAccomodationColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.progserv_client_TechIdAccomodationColumn) = value
            End Set
        End Property
        
        Public Property progserv_client_TechIdTransThere() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.progserv_client_TechIdTransThereColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.progserv_client_TechIdTransThereColumn) = value
            End Set
        End Property
        
        Public Property progserv_client_TechIdTransBack() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.progserv_client_TechIdTransBackColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.progserv_client_TechIdTransBackColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
