Option Strict Off
Option Explicit On

Partial Public Class ReservationDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istReservationDetailContDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnresdetcont_UniId = New Global.System.Data.DataColumn("resdetcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_UniId)
            Me.columnresdetcont_SysActive = New Global.System.Data.DataColumn("resdetcont_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_SysActive)
            Me.columnresdetcont_resdet_UniId = New Global.System.Data.DataColumn("resdetcont_resdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_resdet_UniId)
            Me.columnresdetcont_transcont_UniId = New Global.System.Data.DataColumn("resdetcont_transcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_transcont_UniId)
            Me.columnresdetcont_transstage_UniId = New Global.System.Data.DataColumn("resdetcont_transstage_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_transstage_UniId)
            Me.columnresdetcont_HeadCount = New Global.System.Data.DataColumn("resdetcont_HeadCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_HeadCount)
            Me.columnresdetcont_accomcont_UniId = New Global.System.Data.DataColumn("resdetcont_accomcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_accomcont_UniId)
            Me.columnresdetcont_Amount = New Global.System.Data.DataColumn("resdetcont_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_Amount)
            Me.columnresdetcont_Status = New Global.System.Data.DataColumn("resdetcont_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_Status)
            Me.columnresdet_res_TechId = New Global.System.Data.DataColumn("resdet_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_res_TechId)
            Me.columnresdetcont_headcont_UniId = New Global.System.Data.DataColumn("resdetcont_headcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_headcont_UniId)
            Me.columnresdetcont_Request = New Global.System.Data.DataColumn("resdetcont_Request", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_Request)
            Me.columnresdetcont_Requested = New Global.System.Data.DataColumn("resdetcont_Requested", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_Requested)
            Me.columnaccomcont_Date = New Global.System.Data.DataColumn("accomcont_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Date)
            Me.columnaccomcont_Deleted = New Global.System.Data.DataColumn("accomcont_Deleted", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Deleted)
            Me.columnaccomroomtype_accom_UniId = New Global.System.Data.DataColumn("accomroomtype_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_accom_UniId)
            Me.columntranscont_DateTimeFrom = New Global.System.Data.DataColumn("transcont_DateTimeFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeFrom)
            Me.columntranscont_DateTimeTo = New Global.System.Data.DataColumn("transcont_DateTimeTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeTo)
            Me.columncity_Name_StageDeparture = New Global.System.Data.DataColumn("city_Name_StageDeparture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name_StageDeparture)
            Me.columncity_Name_StageArrival = New Global.System.Data.DataColumn("city_Name_StageArrival", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name_StageArrival)
            Me.columntransline_Number = New Global.System.Data.DataColumn("transline_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Number)
            Me.columnheadcount_Name = New Global.System.Data.DataColumn("headcount_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheadcount_Name)
            Me.columnaccomroomtype_UniId = New Global.System.Data.DataColumn("accomroomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_UniId)
            Me.columnresdetcont_Deleted = New Global.System.Data.DataColumn("resdetcont_Deleted", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_Deleted)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ReservationDSKey15", New Global.System.Data.DataColumn() {Me.columnresdetcont_UniId}, true))
            Me.columnresdetcont_UniId.AutoIncrement = true
            Me.columnresdetcont_UniId.AutoIncrementSeed = -1
            Me.columnresdetcont_UniId.AutoIncrementStep = -1
            Me.columnresdetcont_UniId.AllowDBNull = false
            Me.columnresdetcont_UniId.ReadOnly = true
            Me.columnresdetcont_UniId.Unique = true
            Me.columnresdetcont_SysActive.DefaultValue = CType(true,Boolean)
            Me.columnresdetcont_resdet_UniId.DefaultValue = CType(0,Integer)
            Me.columnresdetcont_transcont_UniId.DefaultValue = CType(0,Integer)
            Me.columnresdetcont_transstage_UniId.DefaultValue = CType(0,Integer)
            Me.columnresdetcont_HeadCount.DefaultValue = CType(0,Integer)
            Me.columnresdetcont_accomcont_UniId.DefaultValue = CType(0,Integer)
            Me.columnresdetcont_Amount.DefaultValue = CType(0,Integer)
            Me.columnresdetcont_Status.DefaultValue = CType("",String)
            Me.columnresdet_res_TechId.DefaultValue = CType(0,Integer)
            Me.columnresdetcont_headcont_UniId.DefaultValue = CType(0,Integer)
            Me.columnresdetcont_Request.DefaultValue = CType(0,Integer)
            Me.columnresdetcont_Requested.DefaultValue = CType(0,Integer)
            Me.columnaccomcont_Deleted.DefaultValue = CType(0,Integer)
            Me.columnaccomroomtype_accom_UniId.DefaultValue = CType(0,Integer)
            Me.columncity_Name_StageDeparture.DefaultValue = CType("",String)
            Me.columncity_Name_StageArrival.DefaultValue = CType("",String)
            Me.columntransline_Number.DefaultValue = CType("",String)
            Me.columnheadcount_Name.DefaultValue = CType("",String)
            Me.columnaccomroomtype_UniId.DefaultValue = CType(0,Integer)
            Me.columnresdetcont_Deleted.DefaultValue = CType(0,Integer)
        End Sub
        
        Public Function NewistReservationDetailContRow() As istReservationDetailContRow
            Return CType(Me.NewRow,istReservationDetailContRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationDetailContRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationDetailContRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istReservationDetailContRowChanged(Me, New istReservationDetailContRowChangeEvent(CType(e.Row,istReservationDetailContRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istReservationDetailContRowChanging(Me, New istReservationDetailContRowChangeEvent(CType(e.Row,istReservationDetailContRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istReservationDetailContRowDeleted(Me, New istReservationDetailContRowChangeEvent(CType(e.Row,istReservationDetailContRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istReservationDetailContRowDeleting(Me, New istReservationDetailContRowChangeEvent(CType(e.Row,istReservationDetailContRow), e.Action))
        End Sub
        
        Public Sub RemoveistReservationDetailContRow(ByVal row As istReservationDetailContRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istReservationDetailContRow
        Inherits Global.System.Data.DataRow
        
        Private tableistReservationDetailCont As istReservationDetailContDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationDetailCont = CType(Me.Table,istReservationDetailContDataTable)
        End Sub
        
        Public Property resdetcont_UniId() As Integer
            Get
                Return CType(Me(Me.tableistReservationDetailCont.resdetcont_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_resdet_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_resdet_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_resdet_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_transcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_transstage_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_HeadCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_HeadCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_HeadCountColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_accomcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_accomcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_accomcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_AmountColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_StatusColumn) = value
            End Set
        End Property
        
        Public Property resdet_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdet_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdet_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_headcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_Request() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_RequestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_RequestColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_Requested() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_RequestedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_RequestedColumn) = value
            End Set
        End Property
        
        Public Property accomcont_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.accomcont_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.accomcont_DateColumn) = value
            End Set
        End Property
        
        Public Property accomcont_Deleted() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.accomcont_DeletedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.accomcont_DeletedColumn) = value
            End Set
        End Property
        
        Public Property accomroomtype_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.accomroomtype_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.accomroomtype_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transcont_DateTimeFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.transcont_DateTimeFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.transcont_DateTimeFromColumn) = value
            End Set
        End Property
        
        Public Property transcont_DateTimeTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.transcont_DateTimeToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.transcont_DateTimeToColumn) = value
            End Set
        End Property
        
        Public Property city_Name_StageDeparture() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.city_Name_StageDepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.city_Name_StageDepartureColumn) = value
            End Set
        End Property
        
        Public Property city_Name_StageArrival() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.city_Name_StageArrivalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.city_Name_StageArrivalColumn) = value
            End Set
        End Property
        
        Public Property transline_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.transline_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.transline_NumberColumn) = value
            End Set
        End Property
        
        Public Property headcount_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.headcount_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.headcount_NameColumn) = value
            End Set
        End Property
        
        Public Property accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.accomroomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.accomroomtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_Deleted() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_DeletedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_DeletedColumn) = value
            End Set
        End Property
        
        Public Function Isresdetcont_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_SysActiveColumn)
        End Function
        
        Public Sub Setresdetcont_SysActiveNull()
            Me(Me.tableistReservationDetailCont.resdetcont_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_resdet_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_resdet_UniIdColumn)
        End Function
        
        Public Sub Setresdetcont_resdet_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_resdet_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_transcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn)
        End Function
        
        Public Sub Setresdetcont_transcont_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_transstage_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn)
        End Function
        
        Public Sub Setresdetcont_transstage_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_HeadCountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_HeadCountColumn)
        End Function
        
        Public Sub Setresdetcont_HeadCountNull()
            Me(Me.tableistReservationDetailCont.resdetcont_HeadCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_accomcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_accomcont_UniIdColumn)
        End Function
        
        Public Sub Setresdetcont_accomcont_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_accomcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_AmountColumn)
        End Function
        
        Public Sub Setresdetcont_AmountNull()
            Me(Me.tableistReservationDetailCont.resdetcont_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_StatusNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_StatusColumn)
        End Function
        
        Public Sub Setresdetcont_StatusNull()
            Me(Me.tableistReservationDetailCont.resdetcont_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdet_res_TechIdColumn)
        End Function
        
        Public Sub Setresdet_res_TechIdNull()
            Me(Me.tableistReservationDetailCont.resdet_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_headcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn)
        End Function
        
        Public Sub Setresdetcont_headcont_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_RequestNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_RequestColumn)
        End Function
        
        Public Sub Setresdetcont_RequestNull()
            Me(Me.tableistReservationDetailCont.resdetcont_RequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_RequestedNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_RequestedColumn)
        End Function
        
        Public Sub Setresdetcont_RequestedNull()
            Me(Me.tableistReservationDetailCont.resdetcont_RequestedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_DateNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.accomcont_DateColumn)
        End Function
        
        Public Sub Setaccomcont_DateNull()
            Me(Me.tableistReservationDetailCont.accomcont_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_DeletedNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.accomcont_DeletedColumn)
        End Function
        
        Public Sub Setaccomcont_DeletedNull()
            Me(Me.tableistReservationDetailCont.accomcont_DeletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.accomroomtype_accom_UniIdColumn)
        End Function
        
        Public Sub Setaccomroomtype_accom_UniIdNull()
            Me(Me.tableistReservationDetailCont.accomroomtype_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranscont_DateTimeFromNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.transcont_DateTimeFromColumn)
        End Function
        
    End Class
    
End Class
