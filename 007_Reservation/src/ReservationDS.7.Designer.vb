Option Strict Off
Option Explicit On

Partial Public Class ReservationDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istProgramServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableistProgramService As istProgramServiceDataTable
        
        Public Property accomroomtype_ExtraBed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accomroomtype_ExtraBedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accomroomtype_ExtraBedColumn) = value
            End Set
        End Property
        
        Public Property accomroomtype_DateHandler() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accomroomtype_DateHandlerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accomroomtype_DateHandlerColumn) = value
            End Set
        End Property
        
        Public Property transgroup_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.transgroup_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.transgroup_NameColumn) = value
            End Set
        End Property
        
        Public Property accomcont_Free() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accomcont_FreeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accomcont_FreeColumn) = value
            End Set
        End Property
        
        Public Property headcount_Free() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.headcount_FreeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.headcount_FreeColumn) = value
            End Set
        End Property
        
        Public Property headcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.headcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.headcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property unittype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.unittype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.unittype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property unittype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.unittype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.unittype_NameColumn) = value
            End Set
        End Property
        
        Public Property unittype_Night() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.unittype_NightColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.unittype_NightColumn) = value
            End Set
        End Property
        
        Public Property unittype_Unit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.unittype_UnitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.unittype_UnitColumn) = value
            End Set
        End Property
        
        Public Property unittype_Day() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.unittype_DayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.unittype_DayColumn) = value
            End Set
        End Property
        
        Public Property unittype_Trip() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.unittype_TripColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.unittype_TripColumn) = value
            End Set
        End Property
        
        Public Property unittype_Person() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.unittype_PersonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.unittype_PersonColumn) = value
            End Set
        End Property
        
        Public Property supply_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.supply_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.supply_NameColumn) = value
            End Set
        End Property
        
        Public Property roomtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.roomtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.roomtype_NameColumn) = value
            End Set
        End Property
        
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.client_NameColumn) = value
            End Set
        End Property
        
        Public Property SumPrice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.SumPriceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.SumPriceColumn) = value
            End Set
        End Property
        
        Public Property Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.AmountColumn) = value
            End Set
        End Property
        
        Public Property Selected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.SelectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.SelectedColumn) = value
            End Set
        End Property
        
        Public Property servprice_supplycurr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_supplycurr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_supplycurr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property realservtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.realservtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.realservtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Function Isprogserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_UniIdColumn)
        End Function
        
        Public Sub Setprogserv_UniIdNull()
            Me(Me.tableistProgramService.progserv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_NameColumn)
        End Function
        
        Public Sub Setprogserv_NameNull()
            Me(Me.tableistProgramService.progserv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_client_TechIdColumn)
        End Function
        
        Public Sub Setprogserv_client_TechIdNull()
            Me(Me.tableistProgramService.progserv_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_transgroup_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_transgroup_UniIdColumn)
        End Function
        
        Public Sub Setprogserv_transgroup_UniIdNull()
            Me(Me.tableistProgramService.progserv_transgroup_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_RequiredNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_RequiredColumn)
        End Function
        
        Public Sub Setprogserv_RequiredNull()
            Me(Me.tableistProgramService.progserv_RequiredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_realizeservice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_realizeservice_TechIdColumn)
        End Function
        
        Public Sub Setprogserv_realizeservice_TechIdNull()
            Me(Me.tableistProgramService.progserv_realizeservice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_GroupNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_GroupColumn)
        End Function
        
        Public Sub Setprogserv_GroupNull()
            Me(Me.tableistProgramService.progserv_GroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_SubGroupNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_SubGroupColumn)
        End Function
        
        Public Sub Setprogserv_SubGroupNull()
            Me(Me.tableistProgramService.progserv_SubGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_NonGroupNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_NonGroupColumn)
        End Function
        
        Public Sub Setprogserv_NonGroupNull()
            Me(Me.tableistProgramService.progserv_NonGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_InvoiceableNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_InvoiceableColumn)
        End Function
        
        Public Sub Setprogserv_InvoiceableNull()
            Me(Me.tableistProgramService.progserv_InvoiceableColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_supply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_supply_UniIdColumn)
        End Function
        
        Public Sub Setprogserv_supply_UniIdNull()
            Me(Me.tableistProgramService.progserv_supply_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_headcount_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_headcount_UniIdColumn)
        End Function
        
        Public Sub Setprogserv_headcount_UniIdNull()
            Me(Me.tableistProgramService.progserv_headcount_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_InsuredNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.progserv_InsuredColumn)
        End Function
        
        Public Sub Setprogserv_InsuredNull()
            Me(Me.tableistProgramService.progserv_InsuredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_DateFromColumn)
        End Function
        
        Public Sub Setservprice_DateFromNull()
            Me(Me.tableistProgramService.servprice_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_DateToColumn)
        End Function
        
        Public Sub Setservprice_DateToNull()
            Me(Me.tableistProgramService.servprice_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_brokzonename_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_brokzonename_UniIdColumn)
        End Function
        
        Public Sub Setservprice_brokzonename_UniIdNull()
            Me(Me.tableistProgramService.servprice_brokzonename_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_brokerageNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_brokerageColumn)
        End Function
        
        Public Sub Setservprice_brokerageNull()
            Me(Me.tableistProgramService.servprice_brokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_brokeragepercentbitNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_brokeragepercentbitColumn)
        End Function
        
        Public Sub Setservprice_brokeragepercentbitNull()
            Me(Me.tableistProgramService.servprice_brokeragepercentbitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_brokeragepercentNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_brokeragepercentColumn)
        End Function
        
        Public Sub Setservprice_brokeragepercentNull()
            Me(Me.tableistProgramService.servprice_brokeragepercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_SupplyPriceNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_SupplyPriceColumn)
        End Function
        
        Public Sub Setservprice_SupplyPriceNull()
            Me(Me.tableistProgramService.servprice_SupplyPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_UniIdColumn)
        End Function
        
        Public Sub Setservprice_UniIdNull()
            Me(Me.tableistProgramService.servprice_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_PricePercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_PricePercentBitColumn)
        End Function
        
        Public Sub Setservprice_PricePercentBitNull()
            Me(Me.tableistProgramService.servprice_PricePercentBitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_PricePercentNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_PricePercentColumn)
        End Function
        
        Public Sub Setservprice_PricePercentNull()
            Me(Me.tableistProgramService.servprice_PricePercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_PriceGrossColumn)
        End Function
        
        Public Sub Setservprice_PriceGrossNull()
            Me(Me.tableistProgramService.servprice_PriceGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_MondayNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_MondayColumn)
        End Function
        
        Public Sub Setservprice_MondayNull()
            Me(Me.tableistProgramService.servprice_MondayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_TuesdayNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_TuesdayColumn)
        End Function
        
        Public Sub Setservprice_TuesdayNull()
            Me(Me.tableistProgramService.servprice_TuesdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_WednesdayNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_WednesdayColumn)
        End Function
        
        Public Sub Setservprice_WednesdayNull()
            Me(Me.tableistProgramService.servprice_WednesdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_ThursdayNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_ThursdayColumn)
        End Function
        
        Public Sub Setservprice_ThursdayNull()
            Me(Me.tableistProgramService.servprice_ThursdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_FridayNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_FridayColumn)
        End Function
        
        Public Sub Setservprice_FridayNull()
            Me(Me.tableistProgramService.servprice_FridayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_SaturdayNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_SaturdayColumn)
        End Function
        
        Public Sub Setservprice_SaturdayNull()
            Me(Me.tableistProgramService.servprice_SaturdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_SundayNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_SundayColumn)
        End Function
        
        Public Sub Setservprice_SundayNull()
            Me(Me.tableistProgramService.servprice_SundayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_MarginColumn)
        End Function
        
        Public Sub Setservprice_MarginNull()
            Me(Me.tableistProgramService.servprice_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_PriceVATNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_PriceVATColumn)
        End Function
        
        Public Sub Setservprice_PriceVATNull()
            Me(Me.tableistProgramService.servprice_PriceVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_ExtensionFromNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_ExtensionFromColumn)
        End Function
        
        Public Sub Setservprice_ExtensionFromNull()
            Me(Me.tableistProgramService.servprice_ExtensionFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_ExtensionToNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_ExtensionToColumn)
        End Function
        
        Public Sub Setservprice_ExtensionToNull()
            Me(Me.tableistProgramService.servprice_ExtensionToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_pricecurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servprice_pricecurr_UniIdColumn)
        End Function
        
        Public Sub Setservprice_pricecurr_UniIdNull()
            Me(Me.tableistProgramService.servprice_pricecurr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_UniIdColumn)
        End Function
        
        Public Sub Setservrule_UniIdNull()
            Me(Me.tableistProgramService.servrule_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_NameColumn)
        End Function
        
        Public Sub Setservrule_NameNull()
            Me(Me.tableistProgramService.servrule_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_MainBedNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_MainBedColumn)
        End Function
        
        Public Sub Setservrule_MainBedNull()
            Me(Me.tableistProgramService.servrule_MainBedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_ExtraBedNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_ExtraBedColumn)
        End Function
        
        Public Sub Setservrule_ExtraBedNull()
            Me(Me.tableistProgramService.servrule_ExtraBedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_servruletype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_servruletype_UniIdColumn)
        End Function
        
        Public Sub Setservrule_servruletype_UniIdNull()
            Me(Me.tableistProgramService.servrule_servruletype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_DayNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_DayColumn)
        End Function
        
        Public Sub Setservrule_DayNull()
            Me(Me.tableistProgramService.servrule_DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_WeekDaysNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_WeekDaysColumn)
        End Function
        
        Public Sub Setservrule_WeekDaysNull()
            Me(Me.tableistProgramService.servrule_WeekDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_OtherNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_OtherColumn)
        End Function
        
        Public Sub Setservrule_OtherNull()
            Me(Me.tableistProgramService.servrule_OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_AdultNumberNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_AdultNumberColumn)
        End Function
        
        Public Sub Setservrule_AdultNumberNull()
            Me(Me.tableistProgramService.servrule_AdultNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_ChildNumberNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_ChildNumberColumn)
        End Function
        
        Public Sub Setservrule_ChildNumberNull()
            Me(Me.tableistProgramService.servrule_ChildNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_ChildCounterNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_ChildCounterColumn)
        End Function
        
        Public Sub Setservrule_ChildCounterNull()
            Me(Me.tableistProgramService.servrule_ChildCounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_EachBedWithParentNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.servrule_EachBedWithParentColumn)
        End Function
        
        Public Sub Setservrule_EachBedWithParentNull()
            Me(Me.tableistProgramService.servrule_EachBedWithParentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.accom_UniIdColumn)
        End Function
        
        Public Sub Setaccom_UniIdNull()
            Me(Me.tableistProgramService.accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.accom_NameColumn)
        End Function
        
        Public Sub Setaccom_NameNull()
            Me(Me.tableistProgramService.accom_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.accom_CodeColumn)
        End Function
        
        Public Sub Setaccom_CodeNull()
            Me(Me.tableistProgramService.accom_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.accomroomtype_UniIdColumn)
        End Function
        
        Public Sub Setaccomroomtype_UniIdNull()
            Me(Me.tableistProgramService.accomroomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_BedNull() As Boolean
            Return Me.IsNull(Me.tableistProgramService.accomroomtype_BedColumn)
        End Function
        
    End Class
    
End Class
