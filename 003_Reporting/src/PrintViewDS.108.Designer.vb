Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInsuranceRow
        Inherits Global.System.Data.DataRow
        
        Public Property insprod_MaximumAge() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_MaximumAgeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_MaximumAgeColumn) = value
            End Set
        End Property
        
        Public Property insprod_OrderBy() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_OrderByColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_OrderByColumn) = value
            End Set
        End Property
        
        Public Property insprod_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_DateFromColumn) = value
            End Set
        End Property
        
        Public Property insprod_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_DateToColumn) = value
            End Set
        End Property
        
        Public Property insprod_Manual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_ManualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_ManualColumn) = value
            End Set
        End Property
        
        Public Property insprod_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_AutoColumn) = value
            End Set
        End Property
        
        Public Property insprod_ChildNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_ChildNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_ChildNumberColumn) = value
            End Set
        End Property
        
        Public Property insprod_ChildMinAge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_ChildMinAgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_ChildMinAgeColumn) = value
            End Set
        End Property
        
        Public Property insprod_ChildMaxAge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_ChildMaxAgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_ChildMaxAgeColumn) = value
            End Set
        End Property
        
        Public Property insprod_IsFreq() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_IsFreqColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_IsFreqColumn) = value
            End Set
        End Property
        
        Public Property insprod_Frequency() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_FrequencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_FrequencyColumn) = value
            End Set
        End Property
        
        Public Property insprod_NameOnPolicy() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_NameOnPolicyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_NameOnPolicyColumn) = value
            End Set
        End Property
        
        Public Property insprod_DeliveryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_DeliveryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_DeliveryCodeColumn) = value
            End Set
        End Property
        
        Public Property insprod_ColombusCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.insprod_ColombusCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.insprod_ColombusCodeColumn) = value
            End Set
        End Property
        
        Public Property kieg_bizt_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.kieg_bizt_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.kieg_bizt_priceColumn) = value
            End Set
        End Property
        
        Public Property kieg_sport_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.kieg_sport_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.kieg_sport_priceColumn) = value
            End Set
        End Property
        
        Public Property jutalek() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.jutalekColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.jutalekColumn) = value
            End Set
        End Property
        
        Public Property koltseg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.koltsegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.koltsegColumn) = value
            End Set
        End Property
        
        Public Property Ertekesito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.ErtekesitoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.ErtekesitoColumn) = value
            End Set
        End Property
        
        Public Property FirstPassenger() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.FirstPassengerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.FirstPassengerColumn) = value
            End Set
        End Property
        
        Public Property auto_extra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.auto_extraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.auto_extraColumn) = value
            End Set
        End Property
        
        Public Property auto_extra_ossz() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.auto_extra_osszColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.auto_extra_osszColumn) = value
            End Set
        End Property
        
        Public Property Monogram() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurance.MonogramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurance.MonogramColumn) = value
            End Set
        End Property
        
        Public Function IsTermekNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.TermekColumn)
        End Function
        
        Public Sub SetTermekNull()
            Me(Me.tableisvInsurance.TermekColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_user_TechIdColumn)
        End Function
        
        Public Sub Setins_user_TechIdNull()
            Me(Me.tableisvInsurance.ins_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_office_TechIdColumn)
        End Function
        
        Public Sub Setins_office_TechIdNull()
            Me(Me.tableisvInsurance.ins_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_insprod_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_insprod_UniIdColumn)
        End Function
        
        Public Sub Setins_insprod_UniIdNull()
            Me(Me.tableisvInsurance.ins_insprod_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_client_TechIdColumn)
        End Function
        
        Public Sub Setins_client_TechIdNull()
            Me(Me.tableisvInsurance.ins_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_pass_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_pass_TechIdColumn)
        End Function
        
        Public Sub Setins_pass_TechIdNull()
            Me(Me.tableisvInsurance.ins_pass_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_PaybackNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_PaybackNumberColumn)
        End Function
        
        Public Sub Setins_PaybackNumberNull()
            Me(Me.tableisvInsurance.ins_PaybackNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_insinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_insinv_UniIdColumn)
        End Function
        
        Public Sub Setins_insinv_UniIdNull()
            Me(Me.tableisvInsurance.ins_insinv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_cashrec_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_cashrec_UniIdColumn)
        End Function
        
        Public Sub Setins_cashrec_UniIdNull()
            Me(Me.tableisvInsurance.ins_cashrec_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_LengthenNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_LengthenNumberColumn)
        End Function
        
        Public Sub Setins_LengthenNumberNull()
            Me(Me.tableisvInsurance.ins_LengthenNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_NumberColumn)
        End Function
        
        Public Sub Setins_NumberNull()
            Me(Me.tableisvInsurance.ins_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_DateColumn)
        End Function
        
        Public Sub Setins_DateNull()
            Me(Me.tableisvInsurance.ins_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_DateFromColumn)
        End Function
        
        Public Sub Setins_DateFromNull()
            Me(Me.tableisvInsurance.ins_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_DateToColumn)
        End Function
        
        Public Sub Setins_DateToNull()
            Me(Me.tableisvInsurance.ins_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_ClientNameColumn)
        End Function
        
        Public Sub Setins_ClientNameNull()
            Me(Me.tableisvInsurance.ins_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_ClientPostCodeColumn)
        End Function
        
        Public Sub Setins_ClientPostCodeNull()
            Me(Me.tableisvInsurance.ins_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_ClientCityColumn)
        End Function
        
        Public Sub Setins_ClientCityNull()
            Me(Me.tableisvInsurance.ins_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_ClientAddressColumn)
        End Function
        
        Public Sub Setins_ClientAddressNull()
            Me(Me.tableisvInsurance.ins_ClientAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setins_ClientCountry_UniIdNull()
            Me(Me.tableisvInsurance.ins_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_ManualNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_ManualColumn)
        End Function
        
        Public Sub Setins_ManualNull()
            Me(Me.tableisvInsurance.ins_ManualColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_PriceColumn)
        End Function
        
        Public Sub Setins_PriceNull()
            Me(Me.tableisvInsurance.ins_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_PriceBaseNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_PriceBaseColumn)
        End Function
        
        Public Sub Setins_PriceBaseNull()
            Me(Me.tableisvInsurance.ins_PriceBaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_CommentColumn)
        End Function
        
        Public Sub Setins_CommentNull()
            Me(Me.tableisvInsurance.ins_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_StornoColumn)
        End Function
        
        Public Sub Setins_StornoNull()
            Me(Me.tableisvInsurance.ins_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_PrintedColumn)
        End Function
        
        Public Sub Setins_PrintedNull()
            Me(Me.tableisvInsurance.ins_PrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_PrintCountColumn)
        End Function
        
        Public Sub Setins_PrintCountNull()
            Me(Me.tableisvInsurance.ins_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_SheetNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_SheetNumberColumn)
        End Function
        
        Public Sub Setins_SheetNumberNull()
            Me(Me.tableisvInsurance.ins_SheetNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_GeoDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_GeoDateFromColumn)
        End Function
        
        Public Sub Setins_GeoDateFromNull()
            Me(Me.tableisvInsurance.ins_GeoDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_GeoDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_GeoDateToColumn)
        End Function
        
        Public Sub Setins_GeoDateToNull()
            Me(Me.tableisvInsurance.ins_GeoDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_StrengthNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_StrengthColumn)
        End Function
        
        Public Sub Setins_StrengthNull()
            Me(Me.tableisvInsurance.ins_StrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_Strength65Null() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_Strength65Column)
        End Function
        
        Public Sub Setins_Strength65Null()
            Me(Me.tableisvInsurance.ins_Strength65Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_GroupNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_GroupColumn)
        End Function
        
        Public Sub Setins_GroupNull()
            Me(Me.tableisvInsurance.ins_GroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_DestinationNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_DestinationColumn)
        End Function
        
        Public Sub Setins_DestinationNull()
            Me(Me.tableisvInsurance.ins_DestinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_LengthenNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_LengthenColumn)
        End Function
        
        Public Sub Setins_LengthenNull()
            Me(Me.tableisvInsurance.ins_LengthenColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_PositionNumberColumn)
        End Function
        
        Public Sub Setins_PositionNumberNull()
            Me(Me.tableisvInsurance.ins_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_geo_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_geo_UniIdColumn)
        End Function
        
        Public Sub Setins_geo_UniIdNull()
            Me(Me.tableisvInsurance.ins_geo_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_CarPlateNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_CarPlateColumn)
        End Function
        
        Public Sub Setins_CarPlateNull()
            Me(Me.tableisvInsurance.ins_CarPlateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_TrafficPutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_TrafficPutDateColumn)
        End Function
        
        Public Sub Setins_TrafficPutDateNull()
            Me(Me.tableisvInsurance.ins_TrafficPutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_PaybackedNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_PaybackedColumn)
        End Function
        
        Public Sub Setins_PaybackedNull()
            Me(Me.tableisvInsurance.ins_PaybackedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_TravelDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_TravelDateFromColumn)
        End Function
        
        Public Sub Setins_TravelDateFromNull()
            Me(Me.tableisvInsurance.ins_TravelDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_TravelDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_TravelDateToColumn)
        End Function
        
        Public Sub Setins_TravelDateToNull()
            Me(Me.tableisvInsurance.ins_TravelDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_FlightNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_FlightNumberColumn)
        End Function
        
        Public Sub Setins_FlightNumberNull()
            Me(Me.tableisvInsurance.ins_FlightNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_FlightTicketNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_FlightTicketNumberColumn)
        End Function
        
        Public Sub Setins_FlightTicketNumberNull()
            Me(Me.tableisvInsurance.ins_FlightTicketNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_CancelDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_CancelDateFromColumn)
        End Function
        
        Public Sub Setins_CancelDateFromNull()
            Me(Me.tableisvInsurance.ins_CancelDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_CancelDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_CancelDateToColumn)
        End Function
        
        Public Sub Setins_CancelDateToNull()
            Me(Me.tableisvInsurance.ins_CancelDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_ImportedNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_ImportedColumn)
        End Function
        
        Public Sub Setins_ImportedNull()
            Me(Me.tableisvInsurance.ins_ImportedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_SysActiveColumn)
        End Function
        
        Public Sub Setins_SysActiveNull()
            Me(Me.tableisvInsurance.ins_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isins_tsNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.ins_tsColumn)
        End Function
        
        Public Sub Setins_tsNull()
            Me(Me.tableisvInsurance.ins_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinscomm_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.inscomm_UniIdColumn)
        End Function
        
        Public Sub Setinscomm_UniIdNull()
            Me(Me.tableisvInsurance.inscomm_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinscomm_insprod_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurance.inscomm_insprod_UniIdColumn)
        End Function
        
    End Class
    
End Class
