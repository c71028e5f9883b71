Partial Public Class InsurancePolicyDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istInsuranceProductDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event istInsuranceProductRowChanged As istInsuranceProductRowChangeEventHandler
        
        Public Event istInsuranceProductRowChanging As istInsuranceProductRowChangeEventHandler
        
        Public Event istInsuranceProductRowDeleted As istInsuranceProductRowChangeEventHandler
        
        Public Event istInsuranceProductRowDeleting As istInsuranceProductRowChangeEventHandler
        
        Private columninsprod_UniId As Global.System.Data.DataColumn
        
        Private columninsprod_SysActive As Global.System.Data.DataColumn
        
        Private columninsprod_insco_TechId As Global.System.Data.DataColumn
        
        Private columninspord_insgeo_UniId As Global.System.Data.DataColumn
        
        Private columninsprod_Name As Global.System.Data.DataColumn
        
        Private columninsprod_Code As Global.System.Data.DataColumn
        
        Private columninsprod_Single As Global.System.Data.DataColumn
        
        Private columninsprod_Family As Global.System.Data.DataColumn
        
        Private columninsprod_Group As Global.System.Data.DataColumn
        
        Private columninsprod_MinimumStrength As Global.System.Data.DataColumn
        
        Private columninsprod_MaximumStrength As Global.System.Data.DataColumn
        
        Private columninsprod_MinimumDays As Global.System.Data.DataColumn
        
        Private columninsprod_MaximumDays As Global.System.Data.DataColumn
        
        Private columninsprod_MinimumAge As Global.System.Data.DataColumn
        
        Private columninsprod_MaximumAge As Global.System.Data.DataColumn
        
        Private columninsprod_OrderBy As Global.System.Data.DataColumn
        
        Private columninsprod_DateFrom As Global.System.Data.DataColumn
        
        Private columninsprod_DateTo As Global.System.Data.DataColumn
        
        Private columninsprod_IsFreq As Global.System.Data.DataColumn
        
        Private columninsprod_Frequency As Global.System.Data.DataColumn
        
        Private columninsprod_NameOnPolicy As Global.System.Data.DataColumn
        
        Private columninsprod_DeliveryCode As Global.System.Data.DataColumn
        
        Private Sub InitClass()
            Me.columninsprod_UniId = New Global.System.Data.DataColumn("insprod_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_UniId)
            Me.columninsprod_SysActive = New Global.System.Data.DataColumn("insprod_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_SysActive)
            Me.columninsprod_insco_TechId = New Global.System.Data.DataColumn("insprod_insco_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_insco_TechId)
            Me.columninspord_insgeo_UniId = New Global.System.Data.DataColumn("inspord_insgeo_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninspord_insgeo_UniId)
            Me.columninsprod_Name = New Global.System.Data.DataColumn("insprod_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Name)
            Me.columninsprod_Code = New Global.System.Data.DataColumn("insprod_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Code)
            Me.columninsprod_Single = New Global.System.Data.DataColumn("insprod_Single", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Single)
            Me.columninsprod_Family = New Global.System.Data.DataColumn("insprod_Family", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Family)
            Me.columninsprod_Group = New Global.System.Data.DataColumn("insprod_Group", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Group)
            Me.columninsprod_MinimumStrength = New Global.System.Data.DataColumn("insprod_MinimumStrength", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MinimumStrength)
            Me.columninsprod_MaximumStrength = New Global.System.Data.DataColumn("insprod_MaximumStrength", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MaximumStrength)
            Me.columninsprod_MinimumDays = New Global.System.Data.DataColumn("insprod_MinimumDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MinimumDays)
            Me.columninsprod_MaximumDays = New Global.System.Data.DataColumn("insprod_MaximumDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MaximumDays)
            Me.columninsprod_MinimumAge = New Global.System.Data.DataColumn("insprod_MinimumAge", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MinimumAge)
            Me.columninsprod_MaximumAge = New Global.System.Data.DataColumn("insprod_MaximumAge", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MaximumAge)
            Me.columninsprod_OrderBy = New Global.System.Data.DataColumn("insprod_OrderBy", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_OrderBy)
            Me.columninsprod_DateFrom = New Global.System.Data.DataColumn("insprod_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_DateFrom)
            Me.columninsprod_DateTo = New Global.System.Data.DataColumn("insprod_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_DateTo)
            Me.columninsprod_IsFreq = New Global.System.Data.DataColumn("insprod_IsFreq", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_IsFreq)
            Me.columninsprod_Frequency = New Global.System.Data.DataColumn("insprod_Frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Frequency)
            Me.columninsprod_NameOnPolicy = New Global.System.Data.DataColumn("insprod_NameOnPolicy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_NameOnPolicy)
            Me.columninsprod_DeliveryCode = New Global.System.Data.DataColumn("insprod_DeliveryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_DeliveryCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("InsurancePolicyDSKey1", New Global.System.Data.DataColumn() {Me.columninsprod_UniId}, true))
            Me.columninsprod_UniId.AutoIncrement = true
            Me.columninsprod_UniId.AllowDBNull = false
            Me.columninsprod_UniId.ReadOnly = true
            Me.columninsprod_UniId.Unique = true
            Me.columninsprod_Code.DefaultValue = CType("", String)
        End Sub
        
        Public Function NewistInsuranceProductRow() As istInsuranceProductRow
            Return CType(Me.NewRow,istInsuranceProductRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInsuranceProductRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInsuranceProductRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInsuranceProductRowChanged(Me, New istInsuranceProductRowChangeEvent(CType(e.Row,istInsuranceProductRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInsuranceProductRowChanging(Me, New istInsuranceProductRowChangeEvent(CType(e.Row,istInsuranceProductRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInsuranceProductRowDeleted(Me, New istInsuranceProductRowChangeEvent(CType(e.Row,istInsuranceProductRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInsuranceProductRowDeleting(Me, New istInsuranceProductRowChangeEvent(CType(e.Row,istInsuranceProductRow), e.Action))
        End Sub
        
        Public Sub RemoveistInsuranceProductRow(ByVal row As istInsuranceProductRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istInsuranceProductRow
        Inherits Global.System.Data.DataRow
        
        Private tableistInsuranceProduct As istInsuranceProductDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceProduct = CType(Me.Table,istInsuranceProductDataTable)
        End Sub
        
        Public Property insprod_UniId() As Integer
            Get
                Return CType(Me(Me.tableistInsuranceProduct.insprod_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insprod_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property insprod_insco_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_insco_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_insco_TechIdColumn) = value
            End Set
        End Property
        
        Public Property inspord_insgeo_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.inspord_insgeo_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.inspord_insgeo_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insprod_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_NameColumn) = value
            End Set
        End Property
        
        Public Property insprod_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_CodeColumn) = value
            End Set
        End Property
        
        Public Property insprod_Single() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_SingleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_SingleColumn) = value
            End Set
        End Property
        
        Public Property insprod_Family() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_FamilyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_FamilyColumn) = value
            End Set
        End Property
        
        Public Property insprod_Group() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_GroupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_GroupColumn) = value
            End Set
        End Property
        
        Public Property insprod_MinimumStrength() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_MinimumStrengthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_MinimumStrengthColumn) = value
            End Set
        End Property
        
        Public Property insprod_MaximumStrength() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_MaximumStrengthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_MaximumStrengthColumn) = value
            End Set
        End Property
        
        Public Property insprod_MinimumDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_MinimumDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_MinimumDaysColumn) = value
            End Set
        End Property
        
        Public Property insprod_MaximumDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_MaximumDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_MaximumDaysColumn) = value
            End Set
        End Property
        
        Public Property insprod_MinimumAge() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_MinimumAgeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_MinimumAgeColumn) = value
            End Set
        End Property
        
        Public Property insprod_MaximumAge() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_MaximumAgeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_MaximumAgeColumn) = value
            End Set
        End Property
        
        Public Property insprod_OrderBy() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_OrderByColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_OrderByColumn) = value
            End Set
        End Property
        
        Public Property insprod_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_DateFromColumn) = value
            End Set
        End Property
        
        Public Property insprod_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_DateToColumn) = value
            End Set
        End Property
        
        Public Property insprod_IsFreq() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_IsFreqColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_IsFreqColumn) = value
            End Set
        End Property
        
        Public Property insprod_Frequency() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_FrequencyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_FrequencyColumn) = value
            End Set
        End Property
        
        Public Property insprod_NameOnPolicy() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_NameOnPolicyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_NameOnPolicyColumn) = value
            End Set
        End Property
        
        Public Property insprod_DeliveryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInsuranceProduct.insprod_DeliveryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInsuranceProduct.insprod_DeliveryCodeColumn) = value
            End Set
        End Property
        
        Public Function Isinsprod_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_SysActiveColumn)
        End Function
        
        Public Sub Setinsprod_SysActiveNull()
            Me(Me.tableistInsuranceProduct.insprod_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_insco_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_insco_TechIdColumn)
        End Function
        
        Public Sub Setinsprod_insco_TechIdNull()
            Me(Me.tableistInsuranceProduct.insprod_insco_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinspord_insgeo_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.inspord_insgeo_UniIdColumn)
        End Function
        
        Public Sub Setinspord_insgeo_UniIdNull()
            Me(Me.tableistInsuranceProduct.inspord_insgeo_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_NameColumn)
        End Function
        
        Public Sub Setinsprod_NameNull()
            Me(Me.tableistInsuranceProduct.insprod_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_CodeColumn)
        End Function
        
        Public Sub Setinsprod_CodeNull()
            Me(Me.tableistInsuranceProduct.insprod_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_SingleNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_SingleColumn)
        End Function
        
        Public Sub Setinsprod_SingleNull()
            Me(Me.tableistInsuranceProduct.insprod_SingleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_FamilyNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_FamilyColumn)
        End Function
        
        Public Sub Setinsprod_FamilyNull()
            Me(Me.tableistInsuranceProduct.insprod_FamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_GroupNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_GroupColumn)
        End Function
        
        Public Sub Setinsprod_GroupNull()
            Me(Me.tableistInsuranceProduct.insprod_GroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_MinimumStrengthNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_MinimumStrengthColumn)
        End Function
        
        Public Sub Setinsprod_MinimumStrengthNull()
            Me(Me.tableistInsuranceProduct.insprod_MinimumStrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_MaximumStrengthNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_MaximumStrengthColumn)
        End Function
        
        Public Sub Setinsprod_MaximumStrengthNull()
            Me(Me.tableistInsuranceProduct.insprod_MaximumStrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_MinimumDaysNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_MinimumDaysColumn)
        End Function
        
        Public Sub Setinsprod_MinimumDaysNull()
            Me(Me.tableistInsuranceProduct.insprod_MinimumDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_MaximumDaysNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_MaximumDaysColumn)
        End Function
        
        Public Sub Setinsprod_MaximumDaysNull()
            Me(Me.tableistInsuranceProduct.insprod_MaximumDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_MinimumAgeNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_MinimumAgeColumn)
        End Function
        
        Public Sub Setinsprod_MinimumAgeNull()
            Me(Me.tableistInsuranceProduct.insprod_MinimumAgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_MaximumAgeNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_MaximumAgeColumn)
        End Function
        
        Public Sub Setinsprod_MaximumAgeNull()
            Me(Me.tableistInsuranceProduct.insprod_MaximumAgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_OrderByNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_OrderByColumn)
        End Function
        
        Public Sub Setinsprod_OrderByNull()
            Me(Me.tableistInsuranceProduct.insprod_OrderByColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_DateFromColumn)
        End Function
        
        Public Sub Setinsprod_DateFromNull()
            Me(Me.tableistInsuranceProduct.insprod_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_DateToColumn)
        End Function
        
        Public Sub Setinsprod_DateToNull()
            Me(Me.tableistInsuranceProduct.insprod_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_IsFreqNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_IsFreqColumn)
        End Function
        
        Public Sub Setinsprod_IsFreqNull()
            Me(Me.tableistInsuranceProduct.insprod_IsFreqColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_FrequencyNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_FrequencyColumn)
        End Function
        
        Public Sub Setinsprod_FrequencyNull()
            Me(Me.tableistInsuranceProduct.insprod_FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_NameOnPolicyNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_NameOnPolicyColumn)
        End Function
        
        Public Sub Setinsprod_NameOnPolicyNull()
            Me(Me.tableistInsuranceProduct.insprod_NameOnPolicyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinsprod_DeliveryCodeNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceProduct.insprod_DeliveryCodeColumn)
        End Function
        
        Public Sub Setinsprod_DeliveryCodeNull()
            Me(Me.tableistInsuranceProduct.insprod_DeliveryCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istInsuranceProductRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istInsuranceProductRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istInsuranceProductRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istInsuranceProductRow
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
End Class
