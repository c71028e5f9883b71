Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInsuranceRow
        Inherits Global.System.Data.DataRow
        
        Public Property ins_ClientAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_ClientAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_ClientAddressColumn) = value
            End Set
        End Property
        
        Public Property ins_ClientCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_ClientCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_ClientCountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ins_Manual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_ManualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_ManualColumn) = value
            End Set
        End Property
        
        Public Property ins_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_PriceColumn) = value
            End Set
        End Property
        
        Public Property ins_PriceBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_PriceBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_PriceBaseColumn) = value
            End Set
        End Property
        
        Public Property ins_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_CommentColumn) = value
            End Set
        End Property
        
        Public Property ins_Storno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_StornoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_StornoColumn) = value
            End Set
        End Property
        
        Public Property ins_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_PrintedColumn) = value
            End Set
        End Property
        
        Public Property ins_PrintCount() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_PrintCountColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_PrintCountColumn) = value
            End Set
        End Property
        
        Public Property ins_SheetNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_SheetNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_SheetNumberColumn) = value
            End Set
        End Property
        
        Public Property ins_GeoDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_GeoDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_GeoDateFromColumn) = value
            End Set
        End Property
        
        Public Property ins_GeoDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_GeoDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_GeoDateToColumn) = value
            End Set
        End Property
        
        Public Property ins_Strength() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_StrengthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_StrengthColumn) = value
            End Set
        End Property
        
        Public Property ins_Strength65() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_Strength65Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_Strength65Column) = value
            End Set
        End Property
        
        Public Property ins_Group() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_GroupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_GroupColumn) = value
            End Set
        End Property
        
        Public Property ins_Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_DestinationColumn) = value
            End Set
        End Property
        
        Public Property ins_Lengthen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_LengthenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_LengthenColumn) = value
            End Set
        End Property
        
        Public Property ins_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property ins_geo_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_geo_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_geo_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ins_CarPlate() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_CarPlateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_CarPlateColumn) = value
            End Set
        End Property
        
        Public Property ins_TrafficPutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_TrafficPutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_TrafficPutDateColumn) = value
            End Set
        End Property
        
        Public Property ins_Paybacked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_PaybackedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_PaybackedColumn) = value
            End Set
        End Property
        
        Public Property ins_TravelDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_TravelDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_TravelDateFromColumn) = value
            End Set
        End Property
        
        Public Property ins_TravelDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_TravelDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_TravelDateToColumn) = value
            End Set
        End Property
        
        Public Property ins_FlightNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_FlightNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_FlightNumberColumn) = value
            End Set
        End Property
        
        Public Property ins_FlightTicketNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_FlightTicketNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_FlightTicketNumberColumn) = value
            End Set
        End Property
        
        Public Property ins_CancelDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_CancelDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_CancelDateFromColumn) = value
            End Set
        End Property
        
        Public Property ins_CancelDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_CancelDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_CancelDateToColumn) = value
            End Set
        End Property
        
        Public Property ins_Imported() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_ImportedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_ImportedColumn) = value
            End Set
        End Property
        
        Public Property ins_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property ins_ts() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ins_tsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ins_tsColumn) = value
            End Set
        End Property
        
        Public Property inscomm_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.inscomm_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.inscomm_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inscomm_insprod_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.inscomm_insprod_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.inscomm_insprod_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inscomm_Commission() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.inscomm_CommissionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.inscomm_CommissionColumn) = value
            End Set
        End Property
        
        Public Property inscomm_Charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.inscomm_ChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.inscomm_ChargeColumn) = value
            End Set
        End Property
        
        Public Property insprod_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInsurance.insprod_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insprod_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property insprod_insco_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_insco_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_insco_TechIdColumn) = value
            End Set
        End Property
        
        Public Property inspord_insgeo_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.inspord_insgeo_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.inspord_insgeo_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insprod_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_NameColumn) = value
            End Set
        End Property
        
        Public Property insprod_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_CodeColumn) = value
            End Set
        End Property
        
        Public Property insprod_Single() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_SingleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_SingleColumn) = value
            End Set
        End Property
        
        Public Property insprod_Family() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_FamilyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_FamilyColumn) = value
            End Set
        End Property
        
        Public Property insprod_Group() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_GroupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_GroupColumn) = value
            End Set
        End Property
        
        Public Property insprod_MinimumStrength() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_MinimumStrengthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_MinimumStrengthColumn) = value
            End Set
        End Property
        
        Public Property insprod_MaximumStrength() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_MaximumStrengthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_MaximumStrengthColumn) = value
            End Set
        End Property
        
        Public Property insprod_MinimumDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_MinimumDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_MinimumDaysColumn) = value
            End Set
        End Property
        
        Public Property insprod_MaximumDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_MaximumDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_MaximumDaysColumn) = value
            End Set
        End Property
        
        Public Property insprod_MinimumAge() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_MinimumAgeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_MinimumAgeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
