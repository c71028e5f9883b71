Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerListWithAvailRow
        Inherits Global.System.Data.DataRow
        
        Public Property resturn_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.resturn_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.resturn_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resturn_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.resturn_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.resturn_DateToColumn) = value
            End Set
        End Property
        
        Public Property resturn_HeadCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.resturn_HeadCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.resturn_HeadCountColumn) = value
            End Set
        End Property
        
        Public Property respassturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respassturn_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respassturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respassturn_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respassturn_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property respassturn_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respassturn_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respassturn_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_respass_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respassturn_respass_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respassturn_respass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respassturn_resturn_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respassturn_resturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respassturn_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respassturn_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_roomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respassturn_roomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respassturn_roomtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respassturn_supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respassturn_supply_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respassturn_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respassturn_transtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property roomtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.roomtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.roomtype_NameColumn) = value
            End Set
        End Property
        
        Public Property supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.supply_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supply_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.supply_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.supply_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property supply_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.supply_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.supply_NameHunColumn) = value
            End Set
        End Property
        
        Public Property supply_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.supply_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.supply_NameEngColumn) = value
            End Set
        End Property
        
        Public Property supply_NameGer() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.supply_NameGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.supply_NameGerColumn) = value
            End Set
        End Property
        
        Public Property supply_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.supply_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.supply_CodeColumn) = value
            End Set
        End Property
        
        Public Property accom_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.accom_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.accom_NameColumn) = value
            End Set
        End Property
        
        Public Property accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.transtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.transtype_NameColumn) = value
            End Set
        End Property
        
        Public Property transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.transtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Adult() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.res_AdultColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.res_AdultColumn) = value
            End Set
        End Property
        
        Public Property res_Child() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.res_ChildColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.res_ChildColumn) = value
            End Set
        End Property
        
        Public Property res_Infant() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.res_InfantColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.res_InfantColumn) = value
            End Set
        End Property
        
        Public Property res_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.res_NumberColumn) = value
            End Set
        End Property
        
        Public Property res_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.res_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.res_DateFromColumn) = value
            End Set
        End Property
        
        Public Property res_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.res_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.res_DateToColumn) = value
            End Set
        End Property
        
        Public Property client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.client_NameColumn) = value
            End Set
        End Property
        
        Public Property city_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.city_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.city_UniIdColumn) = value
            End Set
        End Property
        
        Public Property city_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.city_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.city_NameColumn) = value
            End Set
        End Property
        
        Public Property TurnDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.TurnDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.TurnDateColumn) = value
            End Set
        End Property
        
        Public Property country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property country_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.country_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.country_NameHunColumn) = value
            End Set
        End Property
        
        Public Property region_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.region_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.region_UniIdColumn) = value
            End Set
        End Property
        
        Public Property region_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.region_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.region_NameColumn) = value
            End Set
        End Property
        
        Public Property roomtype_ForeignName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.roomtype_ForeignNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.roomtype_ForeignNameColumn) = value
            End Set
        End Property
        
        Public Property transtype_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.transtype_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.transtype_NameEngColumn) = value
            End Set
        End Property
        
        Public Property TurnCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.TurnCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.TurnCountColumn) = value
            End Set
        End Property
        
        Public Property Foglalas() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.FoglalasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.FoglalasColumn) = value
            End Set
        End Property
        
        Public Property Szallas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.SzallasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.SzallasColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.resdet_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.resdet_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.resdet_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.resdet_DateToColumn) = value
            End Set
        End Property
        
        Public Property PostAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.PostAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.PostAddressColumn) = value
            End Set
        End Property
        
        Public Property InvoiceAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.InvoiceAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.InvoiceAddressColumn) = value
            End Set
        End Property
    End Class
    
End Class
