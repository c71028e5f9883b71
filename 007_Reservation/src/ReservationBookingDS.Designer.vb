Partial Public Class ReservationBookingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istServiceRuleRow
        Inherits Global.System.Data.DataRow
        
        Private tableistServiceRule As istServiceRuleDataTable
        
        Public Property servrule_AgeFrom() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_AgeFromColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_AgeFromColumn) = value
            End Set
        End Property
        
        Public Property servrule_AgeTo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_AgeToColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_AgeToColumn) = value
            End Set
        End Property
        
        Public Property servrule_HeadcountFrom() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_HeadcountFromColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_HeadcountFromColumn) = value
            End Set
        End Property
        
        Public Property servrule_HeadcountTo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_HeadcountToColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_HeadcountToColumn) = value
            End Set
        End Property
        
        Public Property servrule_DayFrom() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_DayFromColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_DayFromColumn) = value
            End Set
        End Property
        
        Public Property servrule_DayTo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_DayToColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_DayToColumn) = value
            End Set
        End Property
        
        Public Property servrule_DayTripNumber() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_DayTripNumberColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_DayTripNumberColumn) = value
            End Set
        End Property
        
        Public Property servrule_DayCounted() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_DayCountedColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_DayCountedColumn) = value
            End Set
        End Property
        
        Public Property servrule_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property servrule_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_DateColumn) = value
            End Set
        End Property
        
        Public Property servrule_Weekdays() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_WeekdaysColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_WeekdaysColumn) = value
            End Set
        End Property
        
        Public Property servrule_Monday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_MondayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_MondayColumn) = value
            End Set
        End Property
        
        Public Property servrule_Tuesday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_TuesdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_TuesdayColumn) = value
            End Set
        End Property
        
        Public Property servrule_Wednesday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_WednesdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_WednesdayColumn) = value
            End Set
        End Property
        
        Public Property servrule_Thursday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_ThursdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_ThursdayColumn) = value
            End Set
        End Property
        
        Public Property servrule_Friday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_FridayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_FridayColumn) = value
            End Set
        End Property
        
        Public Property servrule_Saturday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_SaturdayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_SaturdayColumn) = value
            End Set
        End Property
        
        Public Property servrule_Sunday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_SundayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_SundayColumn) = value
            End Set
        End Property
        
        Public Property servrule_AdultNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_AdultNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_AdultNumberColumn) = value
            End Set
        End Property
        
        Public Property servrule_ChildNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_ChildNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_ChildNumberColumn) = value
            End Set
        End Property
        
        Public Property servrule_ChildCounter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_ChildCounterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_ChildCounterColumn) = value
            End Set
        End Property
        
        Public Property servrule_ExtraBed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_ExtraBedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_ExtraBedColumn) = value
            End Set
        End Property
        
        Public Property servrule_MainBed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_MainBedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_MainBedColumn) = value
            End Set
        End Property
        
        Public Function Isservrule_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_SysActiveColumn)
        End Function
        
        Public Sub Setservrule_SysActiveNull()
            Me(Me.tableistServiceRule.servrule_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_servruletype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_servruletype_UniIdColumn)
        End Function
        
        Public Sub Setservrule_servruletype_UniIdNull()
            Me(Me.tableistServiceRule.servrule_servruletype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_Unittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_Unittype_UniIdColumn)
        End Function
        
        Public Sub Setservrule_Unittype_UniIdNull()
            Me(Me.tableistServiceRule.servrule_Unittype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_NameNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_NameColumn)
        End Function
        
        Public Sub Setservrule_NameNull()
            Me(Me.tableistServiceRule.servrule_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_ActiveColumn)
        End Function
        
        Public Sub Setservrule_ActiveNull()
            Me(Me.tableistServiceRule.servrule_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_AgeNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_AgeColumn)
        End Function
        
        Public Sub Setservrule_AgeNull()
            Me(Me.tableistServiceRule.servrule_AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_HeadcountNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_HeadcountColumn)
        End Function
        
        Public Sub Setservrule_HeadcountNull()
            Me(Me.tableistServiceRule.servrule_HeadcountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_DayNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_DayColumn)
        End Function
        
        Public Sub Setservrule_DayNull()
            Me(Me.tableistServiceRule.servrule_DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_TripDayNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_TripDayColumn)
        End Function
        
        Public Sub Setservrule_TripDayNull()
            Me(Me.tableistServiceRule.servrule_TripDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_BookingDateColumn)
        End Function
        
        Public Sub Setservrule_BookingDateNull()
            Me(Me.tableistServiceRule.servrule_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_PrintNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_PrintColumn)
        End Function
        
        Public Sub Setservrule_PrintNull()
            Me(Me.tableistServiceRule.servrule_PrintColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_AgeFromNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_AgeFromColumn)
        End Function
        
        Public Sub Setservrule_AgeFromNull()
            Me(Me.tableistServiceRule.servrule_AgeFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_AgeToNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_AgeToColumn)
        End Function
        
        Public Sub Setservrule_AgeToNull()
            Me(Me.tableistServiceRule.servrule_AgeToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_HeadcountFromNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_HeadcountFromColumn)
        End Function
        
        Public Sub Setservrule_HeadcountFromNull()
            Me(Me.tableistServiceRule.servrule_HeadcountFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_HeadcountToNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_HeadcountToColumn)
        End Function
        
        Public Sub Setservrule_HeadcountToNull()
            Me(Me.tableistServiceRule.servrule_HeadcountToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_DayFromNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_DayFromColumn)
        End Function
        
        Public Sub Setservrule_DayFromNull()
            Me(Me.tableistServiceRule.servrule_DayFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_DayToNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_DayToColumn)
        End Function
        
        Public Sub Setservrule_DayToNull()
            Me(Me.tableistServiceRule.servrule_DayToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_DayTripNumberNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_DayTripNumberColumn)
        End Function
        
        Public Sub Setservrule_DayTripNumberNull()
            Me(Me.tableistServiceRule.servrule_DayTripNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_DayCountedNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_DayCountedColumn)
        End Function
        
        Public Sub Setservrule_DayCountedNull()
            Me(Me.tableistServiceRule.servrule_DayCountedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_user_TechIdColumn)
        End Function
        
        Public Sub Setservrule_user_TechIdNull()
            Me(Me.tableistServiceRule.servrule_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_DateNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_DateColumn)
        End Function
        
        Public Sub Setservrule_DateNull()
            Me(Me.tableistServiceRule.servrule_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_WeekdaysNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_WeekdaysColumn)
        End Function
        
        Public Sub Setservrule_WeekdaysNull()
            Me(Me.tableistServiceRule.servrule_WeekdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_MondayNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_MondayColumn)
        End Function
        
        Public Sub Setservrule_MondayNull()
            Me(Me.tableistServiceRule.servrule_MondayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_TuesdayNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_TuesdayColumn)
        End Function
        
        Public Sub Setservrule_TuesdayNull()
            Me(Me.tableistServiceRule.servrule_TuesdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_WednesdayNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_WednesdayColumn)
        End Function
        
        Public Sub Setservrule_WednesdayNull()
            Me(Me.tableistServiceRule.servrule_WednesdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_ThursdayNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_ThursdayColumn)
        End Function
        
        Public Sub Setservrule_ThursdayNull()
            Me(Me.tableistServiceRule.servrule_ThursdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_FridayNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_FridayColumn)
        End Function
        
        Public Sub Setservrule_FridayNull()
            Me(Me.tableistServiceRule.servrule_FridayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_SaturdayNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_SaturdayColumn)
        End Function
        
        Public Sub Setservrule_SaturdayNull()
            Me(Me.tableistServiceRule.servrule_SaturdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_SundayNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_SundayColumn)
        End Function
        
        Public Sub Setservrule_SundayNull()
            Me(Me.tableistServiceRule.servrule_SundayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_AdultNumberNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_AdultNumberColumn)
        End Function
        
        Public Sub Setservrule_AdultNumberNull()
            Me(Me.tableistServiceRule.servrule_AdultNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_ChildNumberNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_ChildNumberColumn)
        End Function
        
        Public Sub Setservrule_ChildNumberNull()
            Me(Me.tableistServiceRule.servrule_ChildNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_ChildCounterNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_ChildCounterColumn)
        End Function
        
        Public Sub Setservrule_ChildCounterNull()
            Me(Me.tableistServiceRule.servrule_ChildCounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_ExtraBedNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_ExtraBedColumn)
        End Function
        
        Public Sub Setservrule_ExtraBedNull()
            Me(Me.tableistServiceRule.servrule_ExtraBedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_MainBedNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_MainBedColumn)
        End Function
        
        Public Sub Setservrule_MainBedNull()
            Me(Me.tableistServiceRule.servrule_MainBedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class istServiceRuleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istServiceRuleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istServiceRuleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istServiceRuleRow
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
    
    Public Delegate Sub BirthDateRowChangeEventHandler(ByVal sender As Object, ByVal e As BirthDateRowChangeEvent)
    
    Public Delegate Sub istAccomCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomCategoryRowChangeEvent)
    
    Public Delegate Sub istAccomTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomTypeRowChangeEvent)
    
    Public Delegate Sub istAccomodationContRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomodationContRowChangeEvent)
    
    Public Delegate Sub istAccomodationRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomodationRowChangeEvent)
    
    Public Delegate Sub istCatalogRowChangeEventHandler(ByVal sender As Object, ByVal e As istCatalogRowChangeEvent)
    
    Public Delegate Sub istClientRowChangeEventHandler(ByVal sender As Object, ByVal e As istClientRowChangeEvent)
    
    Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)
    
    Public Delegate Sub istPositionNumberOptionRowChangeEventHandler(ByVal sender As Object, ByVal e As istPositionNumberOptionRowChangeEvent)
    
    Public Delegate Sub istProgramRowChangeEventHandler(ByVal sender As Object, ByVal e As istProgramRowChangeEvent)
    
    Public Delegate Sub istProgramTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istProgramTypeRowChangeEvent)
    
    Public Delegate Sub istRegionRowChangeEventHandler(ByVal sender As Object, ByVal e As istRegionRowChangeEvent)
    
    Public Delegate Sub istServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As istServiceRowChangeEvent)
    
    Public Delegate Sub istServiceRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As istServiceRuleRowChangeEvent)
    
    Public Delegate Sub istTransportContRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportContRowChangeEvent)
    
    Public Delegate Sub istTransportTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportTypeRowChangeEvent)
End Class
