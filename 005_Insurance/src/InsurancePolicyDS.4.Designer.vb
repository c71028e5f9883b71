Partial Public Class InsurancePolicyDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class istInsuranceAdditionRow
        Inherits Global.System.Data.DataRow
        
        Public Property price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.priceColumn) = value
            End Set
        End Property
        
        Public Property headcount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.headcountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.headcountColumn) = value
            End Set
        End Property
        
        Public Function Isinsadd_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_SysActiveColumn)
        End Function
        
        Public Sub Setinsadd_SysActiveNull()
            Me(Me.tableistInsuranceAddition.insadd_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_insco_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_insco_TechIdColumn)
        End Function
        
        Public Sub Setinsadd_insco_TechIdNull()
            Me(Me.tableistInsuranceAddition.insadd_insco_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_NameColumn)
        End Function
        
        Public Sub Setinsadd_NameNull()
            Me(Me.tableistInsuranceAddition.insadd_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_PriceColumn)
        End Function
        
        Public Sub Setinsadd_PriceNull()
            Me(Me.tableistInsuranceAddition.insadd_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_PercentNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_PercentColumn)
        End Function
        
        Public Sub Setinsadd_PercentNull()
            Me(Me.tableistInsuranceAddition.insadd_PercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_PricePercentNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_PricePercentColumn)
        End Function
        
        Public Sub Setinsadd_PricePercentNull()
            Me(Me.tableistInsuranceAddition.insadd_PricePercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_ShowNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_ShowColumn)
        End Function
        
        Public Sub Setinsadd_ShowNull()
            Me(Me.tableistInsuranceAddition.insadd_ShowColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_AgeFromNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_AgeFromColumn)
        End Function
        
        Public Sub Setinsadd_AgeFromNull()
            Me(Me.tableistInsuranceAddition.insadd_AgeFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_AgeToNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_AgeToColumn)
        End Function
        
        Public Sub Setinsadd_AgeToNull()
            Me(Me.tableistInsuranceAddition.insadd_AgeToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_DateFromColumn)
        End Function
        
        Public Sub Setinsadd_DateFromNull()
            Me(Me.tableistInsuranceAddition.insadd_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_DateToColumn)
        End Function
        
        Public Sub Setinsadd_DateToNull()
            Me(Me.tableistInsuranceAddition.insadd_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_DiscountColumn)
        End Function
        
        Public Sub Setinsadd_DiscountNull()
            Me(Me.tableistInsuranceAddition.insadd_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_AdditionNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_AdditionColumn)
        End Function
        
        Public Sub Setinsadd_AdditionNull()
            Me(Me.tableistInsuranceAddition.insadd_AdditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_MinimumDaysNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_MinimumDaysColumn)
        End Function
        
        Public Sub Setinsadd_MinimumDaysNull()
            Me(Me.tableistInsuranceAddition.insadd_MinimumDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_MaximumDaysNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_MaximumDaysColumn)
        End Function
        
        Public Sub Setinsadd_MaximumDaysNull()
            Me(Me.tableistInsuranceAddition.insadd_MaximumDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_DailyNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_DailyColumn)
        End Function
        
        Public Sub Setinsadd_DailyNull()
            Me(Me.tableistInsuranceAddition.insadd_DailyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_FixNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_FixColumn)
        End Function
        
        Public Sub Setinsadd_FixNull()
            Me(Me.tableistInsuranceAddition.insadd_FixColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_AgeFilterNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_AgeFilterColumn)
        End Function
        
        Public Sub Setinsadd_AgeFilterNull()
            Me(Me.tableistInsuranceAddition.insadd_AgeFilterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_DateFilterNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_DateFilterColumn)
        End Function
        
        Public Sub Setinsadd_DateFilterNull()
            Me(Me.tableistInsuranceAddition.insadd_DateFilterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_DayFilterNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_DayFilterColumn)
        End Function
        
        Public Sub Setinsadd_DayFilterNull()
            Me(Me.tableistInsuranceAddition.insadd_DayFilterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_DailyPriceNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_DailyPriceColumn)
        End Function
        
        Public Sub Setinsadd_DailyPriceNull()
            Me(Me.tableistInsuranceAddition.insadd_DailyPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_DailyMinDaysNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_DailyMinDaysColumn)
        End Function
        
        Public Sub Setinsadd_DailyMinDaysNull()
            Me(Me.tableistInsuranceAddition.insadd_DailyMinDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_DailyMaxDaysNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_DailyMaxDaysColumn)
        End Function
        
        Public Sub Setinsadd_DailyMaxDaysNull()
            Me(Me.tableistInsuranceAddition.insadd_DailyMaxDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_FixPriceNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_FixPriceColumn)
        End Function
        
        Public Sub Setinsadd_FixPriceNull()
            Me(Me.tableistInsuranceAddition.insadd_FixPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_FixMinDaysNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_FixMinDaysColumn)
        End Function
        
        Public Sub Setinsadd_FixMinDaysNull()
            Me(Me.tableistInsuranceAddition.insadd_FixMinDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_FixMaxDaysNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_FixMaxDaysColumn)
        End Function
        
        Public Sub Setinsadd_FixMaxDaysNull()
            Me(Me.tableistInsuranceAddition.insadd_FixMaxDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_EuNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_EuColumn)
        End Function
        
        Public Sub Setinsadd_EuNull()
            Me(Me.tableistInsuranceAddition.insadd_EuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_ChildNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_ChildColumn)
        End Function
        
        Public Sub Setinsadd_ChildNull()
            Me(Me.tableistInsuranceAddition.insadd_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_JuniorNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_JuniorColumn)
        End Function
        
        Public Sub Setinsadd_JuniorNull()
            Me(Me.tableistInsuranceAddition.insadd_JuniorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsadd_AutoNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.insadd_AutoColumn)
        End Function
        
        Public Sub Setinsadd_AutoNull()
            Me(Me.tableistInsuranceAddition.insadd_AutoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsselectedNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.selectedColumn)
        End Function
        
        Public Sub SetselectedNull()
            Me(Me.tableistInsuranceAddition.selectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IspriceNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.priceColumn)
        End Function
        
        Public Sub SetpriceNull()
            Me(Me.tableistInsuranceAddition.priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsheadcountNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceAddition.headcountColumn)
        End Function
        
        Public Sub SetheadcountNull()
            Me(Me.tableistInsuranceAddition.headcountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istInsuranceAdditionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istInsuranceAdditionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istInsuranceAdditionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istInsuranceAdditionRow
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
    
    Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istCountryRowChangeEvent)
    
    Public Delegate Sub istInsuranceAdditionDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsuranceAdditionDetailRowChangeEvent)
    
    Public Delegate Sub istInsuranceAdditionRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsuranceAdditionRowChangeEvent)
    
    Public Delegate Sub istInsuranceCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsuranceCompanyRowChangeEvent)
    
    Public Delegate Sub istInsuranceDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsuranceDetailRowChangeEvent)
    
    Public Delegate Sub istInsuranceGeoRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsuranceGeoRowChangeEvent)
    
    Public Delegate Sub istInsuranceProductRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsuranceProductRowChangeEvent)
    
    Public Delegate Sub istOfficeRowChangeEventHandler(ByVal sender As Object, ByVal e As istOfficeRowChangeEvent)
    
    Public Delegate Sub istUserRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserRowChangeEvent)
    
    Public Delegate Sub isvInsurancePolicyRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInsurancePolicyRowChangeEvent)
End Class
