Partial Public Class InsurancePolicyDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istInsuranceAdditionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columninsadd_UniId = New Global.System.Data.DataColumn("insadd_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_UniId)
            Me.columninsadd_SysActive = New Global.System.Data.DataColumn("insadd_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_SysActive)
            Me.columninsadd_insco_TechId = New Global.System.Data.DataColumn("insadd_insco_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_insco_TechId)
            Me.columninsadd_Name = New Global.System.Data.DataColumn("insadd_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Name)
            Me.columninsadd_Price = New Global.System.Data.DataColumn("insadd_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Price)
            Me.columninsadd_Percent = New Global.System.Data.DataColumn("insadd_Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Percent)
            Me.columninsadd_PricePercent = New Global.System.Data.DataColumn("insadd_PricePercent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_PricePercent)
            Me.columninsadd_Show = New Global.System.Data.DataColumn("insadd_Show", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Show)
            Me.columninsadd_AgeFrom = New Global.System.Data.DataColumn("insadd_AgeFrom", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_AgeFrom)
            Me.columninsadd_AgeTo = New Global.System.Data.DataColumn("insadd_AgeTo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_AgeTo)
            Me.columninsadd_DateFrom = New Global.System.Data.DataColumn("insadd_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_DateFrom)
            Me.columninsadd_DateTo = New Global.System.Data.DataColumn("insadd_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_DateTo)
            Me.columninsadd_Discount = New Global.System.Data.DataColumn("insadd_Discount", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Discount)
            Me.columninsadd_Addition = New Global.System.Data.DataColumn("insadd_Addition", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Addition)
            Me.columninsadd_MinimumDays = New Global.System.Data.DataColumn("insadd_MinimumDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_MinimumDays)
            Me.columninsadd_MaximumDays = New Global.System.Data.DataColumn("insadd_MaximumDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_MaximumDays)
            Me.columninsadd_Daily = New Global.System.Data.DataColumn("insadd_Daily", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Daily)
            Me.columninsadd_Fix = New Global.System.Data.DataColumn("insadd_Fix", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Fix)
            Me.columninsadd_AgeFilter = New Global.System.Data.DataColumn("insadd_AgeFilter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_AgeFilter)
            Me.columninsadd_DateFilter = New Global.System.Data.DataColumn("insadd_DateFilter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_DateFilter)
            Me.columninsadd_DayFilter = New Global.System.Data.DataColumn("insadd_DayFilter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_DayFilter)
            Me.columninsadd_DailyPrice = New Global.System.Data.DataColumn("insadd_DailyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_DailyPrice)
            Me.columninsadd_DailyMinDays = New Global.System.Data.DataColumn("insadd_DailyMinDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_DailyMinDays)
            Me.columninsadd_DailyMaxDays = New Global.System.Data.DataColumn("insadd_DailyMaxDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_DailyMaxDays)
            Me.columninsadd_FixPrice = New Global.System.Data.DataColumn("insadd_FixPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_FixPrice)
            Me.columninsadd_FixMinDays = New Global.System.Data.DataColumn("insadd_FixMinDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_FixMinDays)
            Me.columninsadd_FixMaxDays = New Global.System.Data.DataColumn("insadd_FixMaxDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_FixMaxDays)
            Me.columninsadd_Eu = New Global.System.Data.DataColumn("insadd_Eu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Eu)
            Me.columninsadd_Child = New Global.System.Data.DataColumn("insadd_Child", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Child)
            Me.columninsadd_Junior = New Global.System.Data.DataColumn("insadd_Junior", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Junior)
            Me.columninsadd_Auto = New Global.System.Data.DataColumn("insadd_Auto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadd_Auto)
            Me.columnselected = New Global.System.Data.DataColumn("selected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnselected)
            Me.columnprice = New Global.System.Data.DataColumn("price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprice)
            Me.columnheadcount = New Global.System.Data.DataColumn("headcount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheadcount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("InsurancePolicyDSKey5", New Global.System.Data.DataColumn() {Me.columninsadd_UniId}, true))
            Me.columninsadd_UniId.AutoIncrement = true
            Me.columninsadd_UniId.AllowDBNull = false
            Me.columninsadd_UniId.ReadOnly = true
            Me.columninsadd_UniId.Unique = true
            Me.columnselected.DefaultValue = false
            Me.columnprice.DefaultValue = 0
            Me.columnheadcount.DefaultValue = CType(0,Integer)
        End Sub
        
        Public Function NewistInsuranceAdditionRow() As istInsuranceAdditionRow
            Return CType(Me.NewRow,istInsuranceAdditionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInsuranceAdditionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInsuranceAdditionRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istInsuranceAdditionRowChangedEvent) Is Nothing) Then
                RaiseEvent istInsuranceAdditionRowChanged(Me, New istInsuranceAdditionRowChangeEvent(CType(e.Row,istInsuranceAdditionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istInsuranceAdditionRowChangingEvent) Is Nothing) Then
                RaiseEvent istInsuranceAdditionRowChanging(Me, New istInsuranceAdditionRowChangeEvent(CType(e.Row,istInsuranceAdditionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istInsuranceAdditionRowDeletedEvent) Is Nothing) Then
                RaiseEvent istInsuranceAdditionRowDeleted(Me, New istInsuranceAdditionRowChangeEvent(CType(e.Row,istInsuranceAdditionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istInsuranceAdditionRowDeletingEvent) Is Nothing) Then
                RaiseEvent istInsuranceAdditionRowDeleting(Me, New istInsuranceAdditionRowChangeEvent(CType(e.Row,istInsuranceAdditionRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistInsuranceAdditionRow(ByVal row As istInsuranceAdditionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istInsuranceAdditionRow
        Inherits Global.System.Data.DataRow
        
        Private tableistInsuranceAddition As istInsuranceAdditionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceAddition = CType(Me.Table,istInsuranceAdditionDataTable)
        End Sub
        
        Public Property insadd_UniId() As Integer
            Get
                Return CType(Me(Me.tableistInsuranceAddition.insadd_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insadd_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property insadd_insco_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_insco_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_insco_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insadd_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_NameColumn) = value
            End Set
        End Property
        
        Public Property insadd_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_PriceColumn) = value
            End Set
        End Property
        
        Public Property insadd_Percent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_PercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_PercentColumn) = value
            End Set
        End Property
        
        Public Property insadd_PricePercent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_PricePercentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_PricePercentColumn) = value
            End Set
        End Property
        
        Public Property insadd_Show() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_ShowColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_ShowColumn) = value
            End Set
        End Property
        
        Public Property insadd_AgeFrom() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_AgeFromColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_AgeFromColumn) = value
            End Set
        End Property
        
        Public Property insadd_AgeTo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_AgeToColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_AgeToColumn) = value
            End Set
        End Property
        
        Public Property insadd_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_DateFromColumn) = value
            End Set
        End Property
        
        Public Property insadd_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_DateToColumn) = value
            End Set
        End Property
        
        Public Property insadd_Discount() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_DiscountColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_DiscountColumn) = value
            End Set
        End Property
        
        Public Property insadd_Addition() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_AdditionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_AdditionColumn) = value
            End Set
        End Property
        
        Public Property insadd_MinimumDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_MinimumDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_MinimumDaysColumn) = value
            End Set
        End Property
        
        Public Property insadd_MaximumDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_MaximumDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_MaximumDaysColumn) = value
            End Set
        End Property
        
        Public Property insadd_Daily() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_DailyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_DailyColumn) = value
            End Set
        End Property
        
        Public Property insadd_Fix() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_FixColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_FixColumn) = value
            End Set
        End Property
        
        Public Property insadd_AgeFilter() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_AgeFilterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_AgeFilterColumn) = value
            End Set
        End Property
        
        Public Property insadd_DateFilter() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_DateFilterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_DateFilterColumn) = value
            End Set
        End Property
        
        Public Property insadd_DayFilter() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_DayFilterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_DayFilterColumn) = value
            End Set
        End Property
        
        Public Property insadd_DailyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_DailyPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_DailyPriceColumn) = value
            End Set
        End Property
        
        Public Property insadd_DailyMinDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_DailyMinDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_DailyMinDaysColumn) = value
            End Set
        End Property
        
        Public Property insadd_DailyMaxDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_DailyMaxDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_DailyMaxDaysColumn) = value
            End Set
        End Property
        
        Public Property insadd_FixPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_FixPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_FixPriceColumn) = value
            End Set
        End Property
        
        Public Property insadd_FixMinDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_FixMinDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_FixMinDaysColumn) = value
            End Set
        End Property
        
        Public Property insadd_FixMaxDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_FixMaxDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_FixMaxDaysColumn) = value
            End Set
        End Property
        
        Public Property insadd_Eu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_EuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_EuColumn) = value
            End Set
        End Property
        
        Public Property insadd_Child() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_ChildColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_ChildColumn) = value
            End Set
        End Property
        
        Public Property insadd_Junior() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_JuniorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_JuniorColumn) = value
            End Set
        End Property
        
        Public Property insadd_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.insadd_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.insadd_AutoColumn) = value
            End Set
        End Property
        
        Public Property selected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceAddition.selectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceAddition.selectedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
