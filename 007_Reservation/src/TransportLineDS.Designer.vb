Option Strict Off
Option Explicit On

Partial Public Class TransportLineDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class istTransportTimeTableDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntttdet_UniId As Global.System.Data.DataColumn
        
        Private columntttdet_transstation_UniId As Global.System.Data.DataColumn
        
        Private columntttdet_AppointmentTime As Global.System.Data.DataColumn
        
        Private columntttdet_ArrivalTime As Global.System.Data.DataColumn
        
        Private columntttdet_DepartureTime As Global.System.Data.DataColumn
        
        Private columntttdet_ttt_UniId As Global.System.Data.DataColumn
        
        Private columntttdet_SysActive As Global.System.Data.DataColumn
        
        Private columntttdet_ts As Global.System.Data.DataColumn
        
        Private columntransstation_Name As Global.System.Data.DataColumn
        
        Private columntttdet_transline_UniId As Global.System.Data.DataColumn
        
        Private columntransstation_Number As Global.System.Data.DataColumn
        
        Private columncity_Name As Global.System.Data.DataColumn
        
        Private Sub InitClass()
            Me.columntttdet_UniId = New Global.System.Data.DataColumn("tttdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntttdet_UniId)
            Me.columntttdet_transstation_UniId = New Global.System.Data.DataColumn("tttdet_transstation_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntttdet_transstation_UniId)
            Me.columntttdet_AppointmentTime = New Global.System.Data.DataColumn("tttdet_AppointmentTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntttdet_AppointmentTime)
            Me.columntttdet_ArrivalTime = New Global.System.Data.DataColumn("tttdet_ArrivalTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntttdet_ArrivalTime)
            Me.columntttdet_DepartureTime = New Global.System.Data.DataColumn("tttdet_DepartureTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntttdet_DepartureTime)
            Me.columntttdet_ttt_UniId = New Global.System.Data.DataColumn("tttdet_ttt_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntttdet_ttt_UniId)
            Me.columntttdet_SysActive = New Global.System.Data.DataColumn("tttdet_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntttdet_SysActive)
            Me.columntttdet_ts = New Global.System.Data.DataColumn("tttdet_ts", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntttdet_ts)
            Me.columntransstation_Name = New Global.System.Data.DataColumn("transstation_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntransstation_Name)
            Me.columntttdet_transline_UniId = New Global.System.Data.DataColumn("tttdet_transline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntttdet_transline_UniId)
            Me.columntransstation_Number = New Global.System.Data.DataColumn("transstation_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntransstation_Number)
            Me.columncity_Name = New Global.System.Data.DataColumn("city_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncity_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("TransportLineDSKey14", New Global.System.Data.DataColumn() {Me.columntttdet_UniId}, true))
            Me.columntttdet_UniId.AutoIncrement = true
            Me.columntttdet_UniId.AutoIncrementSeed = -1
            Me.columntttdet_UniId.AutoIncrementStep = -1
            Me.columntttdet_UniId.AllowDBNull = false
            Me.columntttdet_UniId.ReadOnly = true
            Me.columntttdet_UniId.Unique = true
            Me.columntttdet_ttt_UniId.DefaultValue = CType(0,Integer)
            Me.columntttdet_SysActive.DefaultValue = CType(true,Boolean)
            Me.columntransstation_Name.DefaultValue = CType("",String)
            Me.columntttdet_transline_UniId.DefaultValue = CType(0,Integer)
            Me.columncity_Name.DefaultValue = CType("",String)
        End Sub
        
        Public Function NewistTransportTimeTableDetailRow() As istTransportTimeTableDetailRow
            Return CType(Me.NewRow,istTransportTimeTableDetailRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportTimeTableDetailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportTimeTableDetailRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istTransportTimeTableDetailRowChanged(Me, New istTransportTimeTableDetailRowChangeEvent(CType(e.Row,istTransportTimeTableDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istTransportTimeTableDetailRowChanging(Me, New istTransportTimeTableDetailRowChangeEvent(CType(e.Row,istTransportTimeTableDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istTransportTimeTableDetailRowDeleted(Me, New istTransportTimeTableDetailRowChangeEvent(CType(e.Row,istTransportTimeTableDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istTransportTimeTableDetailRowDeleting(Me, New istTransportTimeTableDetailRowChangeEvent(CType(e.Row,istTransportTimeTableDetailRow), e.Action))
        End Sub
        
        Public Sub RemoveistTransportTimeTableDetailRow(ByVal row As istTransportTimeTableDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTimeTableDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableistTransportTimeTableDetail As istTransportTimeTableDetailDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportTimeTableDetail = CType(Me.Table,istTransportTimeTableDetailDataTable)
        End Sub
        
        Public Property tttdet_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTransportTimeTableDetail.tttdet_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.tttdet_UniIdColumn) = value
            End Set
        End Property
        
        Public Property tttdet_transstation_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.tttdet_transstation_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.tttdet_transstation_UniIdColumn) = value
            End Set
        End Property
        
        Public Property tttdet_AppointmentTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.tttdet_AppointmentTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.tttdet_AppointmentTimeColumn) = value
            End Set
        End Property
        
        Public Property tttdet_ArrivalTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.tttdet_ArrivalTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.tttdet_ArrivalTimeColumn) = value
            End Set
        End Property
        
        Public Property tttdet_DepartureTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.tttdet_DepartureTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.tttdet_DepartureTimeColumn) = value
            End Set
        End Property
        
        Public Property tttdet_ttt_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.tttdet_ttt_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.tttdet_ttt_UniIdColumn) = value
            End Set
        End Property
        
        Public Property tttdet_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.tttdet_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.tttdet_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property tttdet_ts() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.tttdet_tsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.tttdet_tsColumn) = value
            End Set
        End Property
        
        Public Property transstation_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.transstation_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.transstation_NameColumn) = value
            End Set
        End Property
        
        Public Property tttdet_transline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.tttdet_transline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.tttdet_transline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transstation_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.transstation_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.transstation_NumberColumn) = value
            End Set
        End Property
        
        Public Property city_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTableDetail.city_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTableDetail.city_NameColumn) = value
            End Set
        End Property
        
        Public Function Istttdet_transstation_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.tttdet_transstation_UniIdColumn)
        End Function
        
        Public Sub Settttdet_transstation_UniIdNull()
            Me(Me.tableistTransportTimeTableDetail.tttdet_transstation_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istttdet_AppointmentTimeNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.tttdet_AppointmentTimeColumn)
        End Function
        
        Public Sub Settttdet_AppointmentTimeNull()
            Me(Me.tableistTransportTimeTableDetail.tttdet_AppointmentTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istttdet_ArrivalTimeNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.tttdet_ArrivalTimeColumn)
        End Function
        
        Public Sub Settttdet_ArrivalTimeNull()
            Me(Me.tableistTransportTimeTableDetail.tttdet_ArrivalTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istttdet_DepartureTimeNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.tttdet_DepartureTimeColumn)
        End Function
        
        Public Sub Settttdet_DepartureTimeNull()
            Me(Me.tableistTransportTimeTableDetail.tttdet_DepartureTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istttdet_ttt_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.tttdet_ttt_UniIdColumn)
        End Function
        
        Public Sub Settttdet_ttt_UniIdNull()
            Me(Me.tableistTransportTimeTableDetail.tttdet_ttt_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istttdet_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.tttdet_SysActiveColumn)
        End Function
        
        Public Sub Settttdet_SysActiveNull()
            Me(Me.tableistTransportTimeTableDetail.tttdet_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istttdet_tsNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.tttdet_tsColumn)
        End Function
        
        Public Sub Settttdet_tsNull()
            Me(Me.tableistTransportTimeTableDetail.tttdet_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransstation_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.transstation_NameColumn)
        End Function
        
        Public Sub Settransstation_NameNull()
            Me(Me.tableistTransportTimeTableDetail.transstation_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istttdet_transline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.tttdet_transline_UniIdColumn)
        End Function
        
        Public Sub Settttdet_transline_UniIdNull()
            Me(Me.tableistTransportTimeTableDetail.tttdet_transline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransstation_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.transstation_NumberColumn)
        End Function
        
        Public Sub Settransstation_NumberNull()
            Me(Me.tableistTransportTimeTableDetail.transstation_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTableDetail.city_NameColumn)
        End Function
        
        Public Sub Setcity_NameNull()
            Me(Me.tableistTransportTimeTableDetail.city_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTimeTableDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istTransportTimeTableDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istTransportTimeTableDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTransportTimeTableDetailRow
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
    
    Public Delegate Sub istAirportRowChangeEventHandler(ByVal sender As Object, ByVal e As istAirportRowChangeEvent)
    
    Public Delegate Sub istBusMapRowChangeEventHandler(ByVal sender As Object, ByVal e As istBusMapRowChangeEvent)
    
    Public Delegate Sub istBusTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istBusTypeRowChangeEvent)
    
    Public Delegate Sub istCityRowChangeEventHandler(ByVal sender As Object, ByVal e As istCityRowChangeEvent)
    
    Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istCountryRowChangeEvent)
    
    Public Delegate Sub istRegionRowChangeEventHandler(ByVal sender As Object, ByVal e As istRegionRowChangeEvent)
    
    Public Delegate Sub istSeatRowChangeEventHandler(ByVal sender As Object, ByVal e As istSeatRowChangeEvent)
    
    Public Delegate Sub istTransportContRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportContRowChangeEvent)
    
    Public Delegate Sub istTransportGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportGroupRowChangeEvent)
    
    Public Delegate Sub istTransportHeadCountRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportHeadCountRowChangeEvent)
    
    Public Delegate Sub istTransportLineRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportLineRowChangeEvent)
    
    Public Delegate Sub istTransportStageGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportStageGroupRowChangeEvent)
    
    Public Delegate Sub istTransportStageRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportStageRowChangeEvent)
    
    Public Delegate Sub istTransportStationRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportStationRowChangeEvent)
    
    Public Delegate Sub istTransportTimeTableDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportTimeTableDetailRowChangeEvent)
    
    Public Delegate Sub istTransportTimeTableRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportTimeTableRowChangeEvent)
    
    Public Delegate Sub istTransportTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportTypeRowChangeEvent)
    
End Class
