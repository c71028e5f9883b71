Option Strict Off
Option Explicit On

Partial Public Class SeatingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istBusType1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event istBusType1RowChanged As istBusType1RowChangeEventHandler
        
        Public Event istBusType1RowChanging As istBusType1RowChangeEventHandler
        
        Public Event istBusType1RowDeleted As istBusType1RowChangeEventHandler
        
        Public Event istBusType1RowDeleting As istBusType1RowChangeEventHandler
        
        Private columnbustype_UniId As Global.System.Data.DataColumn
        
        Private columnbustype_SysActive As Global.System.Data.DataColumn
        
        Private columnbustype_UpperDeck As Global.System.Data.DataColumn
        
        Private columnbustype_lower_UniId As Global.System.Data.DataColumn
        
        Private columnbustype_Name As Global.System.Data.DataColumn
        
        Private columnbustype_Rows As Global.System.Data.DataColumn
        
        Private columnbustype_Cols As Global.System.Data.DataColumn
        
        Private columnbustype_MaxSpace As Global.System.Data.DataColumn
        
        Public Function AddistBusType1Row( _
                    ByVal bustype_SysActive As Boolean,  _
                    ByVal bustype_UpperDeck As Boolean,  _
                    ByVal bustype_lower_UniId As Integer,  _
                    ByVal bustype_Name As String,  _
                    ByVal bustype_Rows As Integer,  _
                    ByVal bustype_Cols As Integer,  _
                    ByVal bustype_MaxSpace As Integer) As istBusType1Row
            Dim rowistBusType1Row As istBusType1Row = CType(Me.NewRow,istBusType1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, bustype_SysActive, bustype_UpperDeck, bustype_lower_UniId, bustype_Name, bustype_Rows, bustype_Cols, bustype_MaxSpace}
            rowistBusType1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowistBusType1Row)
            Return rowistBusType1Row
        End Function
        
        Public Function FindBybustype_UniId(ByVal bustype_UniId As Integer) As istBusType1Row
            Return CType(Me.Rows.Find(New Object() {bustype_UniId}),istBusType1Row)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBusType1DataTable = CType(MyBase.Clone,istBusType1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBusType1DataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnbustype_UniId = Me.Columns("bustype_UniId")
            Me.columnbustype_SysActive = Me.Columns("bustype_SysActive")
            Me.columnbustype_UpperDeck = Me.Columns("bustype_UpperDeck")
            Me.columnbustype_lower_UniId = Me.Columns("bustype_lower_UniId")
            Me.columnbustype_Name = Me.Columns("bustype_Name")
            Me.columnbustype_Rows = Me.Columns("bustype_Rows")
            Me.columnbustype_Cols = Me.Columns("bustype_Cols")
            Me.columnbustype_MaxSpace = Me.Columns("bustype_MaxSpace")
        End Sub
        
        Private Sub InitClass()
            Me.columnbustype_UniId = New Global.System.Data.DataColumn("bustype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbustype_UniId)
            Me.columnbustype_SysActive = New Global.System.Data.DataColumn("bustype_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbustype_SysActive)
            Me.columnbustype_UpperDeck = New Global.System.Data.DataColumn("bustype_UpperDeck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbustype_UpperDeck)
            Me.columnbustype_lower_UniId = New Global.System.Data.DataColumn("bustype_lower_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbustype_lower_UniId)
            Me.columnbustype_Name = New Global.System.Data.DataColumn("bustype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbustype_Name)
            Me.columnbustype_Rows = New Global.System.Data.DataColumn("bustype_Rows", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbustype_Rows)
            Me.columnbustype_Cols = New Global.System.Data.DataColumn("bustype_Cols", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbustype_Cols)
            Me.columnbustype_MaxSpace = New Global.System.Data.DataColumn("bustype_MaxSpace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbustype_MaxSpace)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("SeatingDSKey13", New Global.System.Data.DataColumn() {Me.columnbustype_UniId}, true))
            Me.columnbustype_UniId.AutoIncrement = true
            Me.columnbustype_UniId.AllowDBNull = false
            Me.columnbustype_UniId.ReadOnly = true
            Me.columnbustype_UniId.Unique = true
        End Sub
        
        Public Function NewistBusType1Row() As istBusType1Row
            Return CType(Me.NewRow,istBusType1Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBusType1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBusType1Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istBusType1RowChangedEvent) Is Nothing) Then
                RaiseEvent istBusType1RowChanged(Me, New istBusType1RowChangeEvent(CType(e.Row,istBusType1Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istBusType1RowChangingEvent) Is Nothing) Then
                RaiseEvent istBusType1RowChanging(Me, New istBusType1RowChangeEvent(CType(e.Row,istBusType1Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istBusType1RowDeletedEvent) Is Nothing) Then
                RaiseEvent istBusType1RowDeleted(Me, New istBusType1RowChangeEvent(CType(e.Row,istBusType1Row), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istBusType1RowDeletingEvent) Is Nothing) Then
                RaiseEvent istBusType1RowDeleting(Me, New istBusType1RowChangeEvent(CType(e.Row,istBusType1Row), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistBusType1Row(ByVal row As istBusType1Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusType1Row
        Inherits Global.System.Data.DataRow
        
        Private tableistBusType1 As istBusType1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBusType1 = CType(Me.Table,istBusType1DataTable)
        End Sub
        
        Public Property bustype_UniId() As Integer
            Get
                Return CType(Me(Me.tableistBusType1.bustype_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistBusType1.bustype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property bustype_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBusType1.bustype_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType1.bustype_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property bustype_UpperDeck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBusType1.bustype_UpperDeckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType1.bustype_UpperDeckColumn) = value
            End Set
        End Property
        
        Public Property bustype_lower_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType1.bustype_lower_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType1.bustype_lower_UniIdColumn) = value
            End Set
        End Property
        
        Public Property bustype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBusType1.bustype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType1.bustype_NameColumn) = value
            End Set
        End Property
        
        Public Property bustype_Rows() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType1.bustype_RowsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType1.bustype_RowsColumn) = value
            End Set
        End Property
        
        Public Property bustype_Cols() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType1.bustype_ColsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType1.bustype_ColsColumn) = value
            End Set
        End Property
        
        Public Property bustype_MaxSpace() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType1.bustype_MaxSpaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType1.bustype_MaxSpaceColumn) = value
            End Set
        End Property
        
        Public Function Isbustype_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistBusType1.bustype_SysActiveColumn)
        End Function
        
        Public Sub Setbustype_SysActiveNull()
            Me(Me.tableistBusType1.bustype_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_UpperDeckNull() As Boolean
            Return Me.IsNull(Me.tableistBusType1.bustype_UpperDeckColumn)
        End Function
        
        Public Sub Setbustype_UpperDeckNull()
            Me(Me.tableistBusType1.bustype_UpperDeckColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_lower_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBusType1.bustype_lower_UniIdColumn)
        End Function
        
        Public Sub Setbustype_lower_UniIdNull()
            Me(Me.tableistBusType1.bustype_lower_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistBusType1.bustype_NameColumn)
        End Function
        
        Public Sub Setbustype_NameNull()
            Me(Me.tableistBusType1.bustype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_RowsNull() As Boolean
            Return Me.IsNull(Me.tableistBusType1.bustype_RowsColumn)
        End Function
        
        Public Sub Setbustype_RowsNull()
            Me(Me.tableistBusType1.bustype_RowsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_ColsNull() As Boolean
            Return Me.IsNull(Me.tableistBusType1.bustype_ColsColumn)
        End Function
        
        Public Sub Setbustype_ColsNull()
            Me(Me.tableistBusType1.bustype_ColsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_MaxSpaceNull() As Boolean
            Return Me.IsNull(Me.tableistBusType1.bustype_MaxSpaceColumn)
        End Function
        
        Public Sub Setbustype_MaxSpaceNull()
            Me(Me.tableistBusType1.bustype_MaxSpaceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusType1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istBusType1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istBusType1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istBusType1Row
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
    
    Public Delegate Sub istBusType1RowChangeEventHandler(ByVal sender As Object, ByVal e As istBusType1RowChangeEvent)
    
    Public Delegate Sub istBusTypeUpperRowChangeEventHandler(ByVal sender As Object, ByVal e As istBusTypeUpperRowChangeEvent)
    
    Public Delegate Sub istProgramRowChangeEventHandler(ByVal sender As Object, ByVal e As istProgramRowChangeEvent)
    
    Public Delegate Sub istReservationRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationRowChangeEvent)
    
    Public Delegate Sub istReservationDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationDetailRowChangeEvent)
    
    Public Delegate Sub istReservationDetailContRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationDetailContRowChangeEvent)
    
    Public Delegate Sub istReservationPassengerRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationPassengerRowChangeEvent)
    
    Public Delegate Sub istHeadcountContRowChangeEventHandler(ByVal sender As Object, ByVal e As istHeadcountContRowChangeEvent)
    
    Public Delegate Sub istTransportLineRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportLineRowChangeEvent)
    
    Public Delegate Sub istTransportContRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportContRowChangeEvent)
    
    Public Delegate Sub istTransportStationRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportStationRowChangeEvent)
    
    Public Delegate Sub istBusTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istBusTypeRowChangeEvent)
    
    Public Delegate Sub istBusMapRowChangeEventHandler(ByVal sender As Object, ByVal e As istBusMapRowChangeEvent)
    
    Public Delegate Sub istBusMapUpperRowChangeEventHandler(ByVal sender As Object, ByVal e As istBusMapUpperRowChangeEvent)
    
    Public Delegate Sub istSeatRowChangeEventHandler(ByVal sender As Object, ByVal e As istSeatRowChangeEvent)
    
    Public Delegate Sub BusSeatUpperPrintRowChangeEventHandler(ByVal sender As Object, ByVal e As BusSeatUpperPrintRowChangeEvent)
    
    Public Delegate Sub BusSeatPrintRowChangeEventHandler(ByVal sender As Object, ByVal e As BusSeatPrintRowChangeEvent)
    
End Class
