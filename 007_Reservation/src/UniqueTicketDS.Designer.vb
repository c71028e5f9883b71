'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class UniqueTicketDS
    Inherits Global.System.Data.DataSet
    
    Private tableistUniqueTicket As istUniqueTicketDataTable
    
    Private tableistCenter As istCenterDataTable
    
    Private tableistTransportStation As istTransportStationDataTable
    
    Private tablePassangerList As PassangerListDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUniqueTicket() As istUniqueTicketDataTable
        Get
            Return Me.tableistUniqueTicket
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCenter() As istCenterDataTable
        Get
            Return Me.tableistCenter
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportStation() As istTransportStationDataTable
        Get
            Return Me.tableistTransportStation
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PassangerList() As PassangerListDataTable
        Get
            Return Me.tablePassangerList
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As UniqueTicketDS = CType(MyBase.Clone,UniqueTicketDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistUniqueTicket = CType(Me.Tables("istUniqueTicket"),istUniqueTicketDataTable)
        If (Not (Me.tableistUniqueTicket) Is Nothing) Then
            Me.tableistUniqueTicket.InitVars
        End If
        Me.tableistCenter = CType(Me.Tables("istCenter"),istCenterDataTable)
        If (Not (Me.tableistCenter) Is Nothing) Then
            Me.tableistCenter.InitVars
        End If
        Me.tableistTransportStation = CType(Me.Tables("istTransportStation"),istTransportStationDataTable)
        If (Not (Me.tableistTransportStation) Is Nothing) Then
            Me.tableistTransportStation.InitVars
        End If
        Me.tablePassangerList = CType(Me.Tables("PassangerList"),PassangerListDataTable)
        If (Not (Me.tablePassangerList) Is Nothing) Then
            Me.tablePassangerList.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "UniqueTicketDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/UniqueTicketDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistUniqueTicket = New istUniqueTicketDataTable
        Me.Tables.Add(Me.tableistUniqueTicket)
        Me.tableistCenter = New istCenterDataTable
        Me.Tables.Add(Me.tableistCenter)
        Me.tableistTransportStation = New istTransportStationDataTable
        Me.Tables.Add(Me.tableistTransportStation)
        Me.tablePassangerList = New PassangerListDataTable
        Me.Tables.Add(Me.tablePassangerList)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUniqueTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnuniticket_UniId As Global.System.Data.DataColumn
        
        Private columnuniticket_res_TechId As Global.System.Data.DataColumn
        
        Private columnuniticket_PositionNumber As Global.System.Data.DataColumn
        
        Private columnuniticket_Destination As Global.System.Data.DataColumn
        
        Private columnuniticket_Departure As Global.System.Data.DataColumn
        
        Private columnuniticket_Arrival As Global.System.Data.DataColumn
        
        Private columnuniticket_LeavePoint As Global.System.Data.DataColumn
        
        Private columnuniticket_leave_transstation_UniId As Global.System.Data.DataColumn
        
        Private columnuniticket_LeaveMeetingTime As Global.System.Data.DataColumn
        
        Private columnuniticket_LeaveTime As Global.System.Data.DataColumn
        
        Private columnuniticket_ReturnPoint As Global.System.Data.DataColumn
        
        Private columnuniticket_return_transstation_UniId As Global.System.Data.DataColumn
        
        Private columnuniticket_ReturnMeetingTime As Global.System.Data.DataColumn
        
        Private columnuniticket_ReturnTime As Global.System.Data.DataColumn
        
        Private columnuniticket_ReturnDate As Global.System.Data.DataColumn
        
        Private columnuniticket_Adult As Global.System.Data.DataColumn
        
        Private columnuniticket_Child As Global.System.Data.DataColumn
        
        Private columnuniticket_Infant As Global.System.Data.DataColumn
        
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnres_Adult As Global.System.Data.DataColumn
        
        Private columnres_Child As Global.System.Data.DataColumn
        
        Private columnres_Infant As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istUniqueTicket")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_UniId
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_DestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_Destination
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_DepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_Departure
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_ArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_Arrival
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_LeavePointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_LeavePoint
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_leave_transstation_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_leave_transstation_UniId
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_LeaveMeetingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_LeaveMeetingTime
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_LeaveTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_LeaveTime
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_ReturnPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_ReturnPoint
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_return_transstation_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_return_transstation_UniId
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_ReturnMeetingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_ReturnMeetingTime
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_ReturnTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_ReturnTime
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_ReturnDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_ReturnDate
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_Adult
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_Child
            End Get
        End Property
        
        Friend ReadOnly Property uniticket_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniticket_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istUniqueTicketRow
            Get
                Return CType(Me.Rows(index),istUniqueTicketRow)
            End Get
        End Property
        
        Public Overloads Sub AddistUniqueTicketRow(ByVal row As istUniqueTicketRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindByuniticket_UniId(ByVal uniticket_UniId As Integer) As istUniqueTicketRow
            Return CType(Me.Rows.Find(New Object() {uniticket_UniId}),istUniqueTicketRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUniqueTicketDataTable = CType(MyBase.Clone,istUniqueTicketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUniqueTicketDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnuniticket_UniId = MyBase.Columns("uniticket_UniId")
            Me.columnuniticket_res_TechId = MyBase.Columns("uniticket_res_TechId")
            Me.columnuniticket_PositionNumber = MyBase.Columns("uniticket_PositionNumber")
            Me.columnuniticket_Destination = MyBase.Columns("uniticket_Destination")
            Me.columnuniticket_Departure = MyBase.Columns("uniticket_Departure")
            Me.columnuniticket_Arrival = MyBase.Columns("uniticket_Arrival")
            Me.columnuniticket_LeavePoint = MyBase.Columns("uniticket_LeavePoint")
            Me.columnuniticket_leave_transstation_UniId = MyBase.Columns("uniticket_leave_transstation_UniId")
            Me.columnuniticket_LeaveMeetingTime = MyBase.Columns("uniticket_LeaveMeetingTime")
            Me.columnuniticket_LeaveTime = MyBase.Columns("uniticket_LeaveTime")
            Me.columnuniticket_ReturnPoint = MyBase.Columns("uniticket_ReturnPoint")
            Me.columnuniticket_return_transstation_UniId = MyBase.Columns("uniticket_return_transstation_UniId")
            Me.columnuniticket_ReturnMeetingTime = MyBase.Columns("uniticket_ReturnMeetingTime")
            Me.columnuniticket_ReturnTime = MyBase.Columns("uniticket_ReturnTime")
            Me.columnuniticket_ReturnDate = MyBase.Columns("uniticket_ReturnDate")
            Me.columnuniticket_Adult = MyBase.Columns("uniticket_Adult")
            Me.columnuniticket_Child = MyBase.Columns("uniticket_Child")
            Me.columnuniticket_Infant = MyBase.Columns("uniticket_Infant")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
        End Sub
        
        Private Sub InitClass()
            Me.columnuniticket_UniId = New Global.System.Data.DataColumn("uniticket_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_UniId)
            Me.columnuniticket_res_TechId = New Global.System.Data.DataColumn("uniticket_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_res_TechId)
            Me.columnuniticket_PositionNumber = New Global.System.Data.DataColumn("uniticket_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_PositionNumber)
            Me.columnuniticket_Destination = New Global.System.Data.DataColumn("uniticket_Destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_Destination)
            Me.columnuniticket_Departure = New Global.System.Data.DataColumn("uniticket_Departure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_Departure)
            Me.columnuniticket_Arrival = New Global.System.Data.DataColumn("uniticket_Arrival", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_Arrival)
            Me.columnuniticket_LeavePoint = New Global.System.Data.DataColumn("uniticket_LeavePoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_LeavePoint)
            Me.columnuniticket_leave_transstation_UniId = New Global.System.Data.DataColumn("uniticket_leave_transstation_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_leave_transstation_UniId)
            Me.columnuniticket_LeaveMeetingTime = New Global.System.Data.DataColumn("uniticket_LeaveMeetingTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_LeaveMeetingTime)
            Me.columnuniticket_LeaveTime = New Global.System.Data.DataColumn("uniticket_LeaveTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_LeaveTime)
            Me.columnuniticket_ReturnPoint = New Global.System.Data.DataColumn("uniticket_ReturnPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_ReturnPoint)
            Me.columnuniticket_return_transstation_UniId = New Global.System.Data.DataColumn("uniticket_return_transstation_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_return_transstation_UniId)
            Me.columnuniticket_ReturnMeetingTime = New Global.System.Data.DataColumn("uniticket_ReturnMeetingTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_ReturnMeetingTime)
            Me.columnuniticket_ReturnTime = New Global.System.Data.DataColumn("uniticket_ReturnTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_ReturnTime)
            Me.columnuniticket_ReturnDate = New Global.System.Data.DataColumn("uniticket_ReturnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_ReturnDate)
            Me.columnuniticket_Adult = New Global.System.Data.DataColumn("uniticket_Adult", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_Adult)
            Me.columnuniticket_Child = New Global.System.Data.DataColumn("uniticket_Child", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_Child)
            Me.columnuniticket_Infant = New Global.System.Data.DataColumn("uniticket_Infant", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniticket_Infant)
            Me.columnres_PositionNumber = New Global.System.Data.DataColumn("res_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_PositionNumber)
            Me.columnres_DateFrom = New Global.System.Data.DataColumn("res_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New Global.System.Data.DataColumn("res_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnres_Adult = New Global.System.Data.DataColumn("res_Adult", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Adult)
            Me.columnres_Child = New Global.System.Data.DataColumn("res_Child", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Child)
            Me.columnres_Infant = New Global.System.Data.DataColumn("res_Infant", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Infant)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnuniticket_UniId}, true))
            Me.columnuniticket_UniId.AutoIncrement = true
            Me.columnuniticket_UniId.AllowDBNull = false
            Me.columnuniticket_UniId.Unique = true
        End Sub
        
        Public Function NewistUniqueTicketRow() As istUniqueTicketRow
            Return CType(Me.NewRow,istUniqueTicketRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUniqueTicketRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUniqueTicketRow)
        End Function
        
        Public Sub RemoveistUniqueTicketRow(ByVal row As istUniqueTicketRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUniqueTicketRow
        Inherits Global.System.Data.DataRow
        
        Private tableistUniqueTicket As istUniqueTicketDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUniqueTicket = CType(Me.Table,istUniqueTicketDataTable)
        End Sub
        
        Public Property uniticket_UniId() As Integer
            Get
                Return CType(Me(Me.tableistUniqueTicket.uniticket_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_UniIdColumn) = value
            End Set
        End Property
        
        Public Property uniticket_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property uniticket_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property uniticket_Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_DestinationColumn) = value
            End Set
        End Property
        
        Public Property uniticket_Departure() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_DepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_DepartureColumn) = value
            End Set
        End Property
        
        Public Property uniticket_Arrival() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_ArrivalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_ArrivalColumn) = value
            End Set
        End Property
        
        Public Property uniticket_LeavePoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_LeavePointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_LeavePointColumn) = value
            End Set
        End Property
        
        Public Property uniticket_leave_transstation_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_leave_transstation_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_leave_transstation_UniIdColumn) = value
            End Set
        End Property
        
        Public Property uniticket_LeaveMeetingTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_LeaveMeetingTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_LeaveMeetingTimeColumn) = value
            End Set
        End Property
        
        Public Property uniticket_LeaveTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_LeaveTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_LeaveTimeColumn) = value
            End Set
        End Property
        
        Public Property uniticket_ReturnPoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_ReturnPointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_ReturnPointColumn) = value
            End Set
        End Property
        
        Public Property uniticket_return_transstation_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_return_transstation_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_return_transstation_UniIdColumn) = value
            End Set
        End Property
        
        Public Property uniticket_ReturnMeetingTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_ReturnMeetingTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_ReturnMeetingTimeColumn) = value
            End Set
        End Property
        
        Public Property uniticket_ReturnTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_ReturnTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_ReturnTimeColumn) = value
            End Set
        End Property
        
        Public Property uniticket_ReturnDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_ReturnDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_ReturnDateColumn) = value
            End Set
        End Property
        
        Public Property uniticket_Adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_AdultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_AdultColumn) = value
            End Set
        End Property
        
        Public Property uniticket_Child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_ChildColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_ChildColumn) = value
            End Set
        End Property
        
        Public Property uniticket_Infant() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.uniticket_InfantColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.uniticket_InfantColumn) = value
            End Set
        End Property
        
        Public Property res_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.res_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.res_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property res_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.res_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.res_DateFromColumn) = value
            End Set
        End Property
        
        Public Property res_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.res_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.res_DateToColumn) = value
            End Set
        End Property
        
        Public Property res_Adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.res_AdultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.res_AdultColumn) = value
            End Set
        End Property
        
        Public Property res_Child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.res_ChildColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.res_ChildColumn) = value
            End Set
        End Property
        
        Public Property res_Infant() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueTicket.res_InfantColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueTicket.res_InfantColumn) = value
            End Set
        End Property
        
        Public Function Isuniticket_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_res_TechIdColumn)
        End Function
        
        Public Sub Setuniticket_res_TechIdNull()
            Me(Me.tableistUniqueTicket.uniticket_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_PositionNumberColumn)
        End Function
        
        Public Sub Setuniticket_PositionNumberNull()
            Me(Me.tableistUniqueTicket.uniticket_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_DestinationNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_DestinationColumn)
        End Function
        
        Public Sub Setuniticket_DestinationNull()
            Me(Me.tableistUniqueTicket.uniticket_DestinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_DepartureNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_DepartureColumn)
        End Function
        
        Public Sub Setuniticket_DepartureNull()
            Me(Me.tableistUniqueTicket.uniticket_DepartureColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_ArrivalNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_ArrivalColumn)
        End Function
        
        Public Sub Setuniticket_ArrivalNull()
            Me(Me.tableistUniqueTicket.uniticket_ArrivalColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_LeavePointNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_LeavePointColumn)
        End Function
        
        Public Sub Setuniticket_LeavePointNull()
            Me(Me.tableistUniqueTicket.uniticket_LeavePointColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_leave_transstation_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_leave_transstation_UniIdColumn)
        End Function
        
        Public Sub Setuniticket_leave_transstation_UniIdNull()
            Me(Me.tableistUniqueTicket.uniticket_leave_transstation_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_LeaveMeetingTimeNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_LeaveMeetingTimeColumn)
        End Function
        
        Public Sub Setuniticket_LeaveMeetingTimeNull()
            Me(Me.tableistUniqueTicket.uniticket_LeaveMeetingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_LeaveTimeNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_LeaveTimeColumn)
        End Function
        
        Public Sub Setuniticket_LeaveTimeNull()
            Me(Me.tableistUniqueTicket.uniticket_LeaveTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_ReturnPointNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_ReturnPointColumn)
        End Function
        
        Public Sub Setuniticket_ReturnPointNull()
            Me(Me.tableistUniqueTicket.uniticket_ReturnPointColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_return_transstation_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_return_transstation_UniIdColumn)
        End Function
        
        Public Sub Setuniticket_return_transstation_UniIdNull()
            Me(Me.tableistUniqueTicket.uniticket_return_transstation_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_ReturnMeetingTimeNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_ReturnMeetingTimeColumn)
        End Function
        
        Public Sub Setuniticket_ReturnMeetingTimeNull()
            Me(Me.tableistUniqueTicket.uniticket_ReturnMeetingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_ReturnTimeNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_ReturnTimeColumn)
        End Function
        
        Public Sub Setuniticket_ReturnTimeNull()
            Me(Me.tableistUniqueTicket.uniticket_ReturnTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_ReturnDateNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_ReturnDateColumn)
        End Function
        
        Public Sub Setuniticket_ReturnDateNull()
            Me(Me.tableistUniqueTicket.uniticket_ReturnDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_AdultNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_AdultColumn)
        End Function
        
        Public Sub Setuniticket_AdultNull()
            Me(Me.tableistUniqueTicket.uniticket_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_ChildNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_ChildColumn)
        End Function
        
        Public Sub Setuniticket_ChildNull()
            Me(Me.tableistUniqueTicket.uniticket_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuniticket_InfantNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.uniticket_InfantColumn)
        End Function
        
        Public Sub Setuniticket_InfantNull()
            Me(Me.tableistUniqueTicket.uniticket_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableistUniqueTicket.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableistUniqueTicket.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableistUniqueTicket.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableistUniqueTicket.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableistUniqueTicket.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableistUniqueTicket.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableistUniqueTicket.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncenter_UniId As Global.System.Data.DataColumn
        
        Private columncenter_Name As Global.System.Data.DataColumn
        
        Private columncenter_ShortName As Global.System.Data.DataColumn
        
        Private columncenter_PostCode As Global.System.Data.DataColumn
        
        Private columncenter_City As Global.System.Data.DataColumn
        
        Private columncenter_Address As Global.System.Data.DataColumn
        
        Private columncenter_Country As Global.System.Data.DataColumn
        
        Private columncenter_Telephone As Global.System.Data.DataColumn
        
        Private columncenter_Fax As Global.System.Data.DataColumn
        
        Private columncenter_Email As Global.System.Data.DataColumn
        
        Private columncenter_Web As Global.System.Data.DataColumn
        
        Private columncenter_TaxNumber As Global.System.Data.DataColumn
        
        Private columncenter_EUTaxNumber As Global.System.Data.DataColumn
        
        Private columncenter_CompanyLogo As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istCenter")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Name
            End Get
        End Property
        
        Friend ReadOnly Property center_ShortNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ShortName
            End Get
        End Property
        
        Friend ReadOnly Property center_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property center_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_City
            End Get
        End Property
        
        Friend ReadOnly Property center_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Address
            End Get
        End Property
        
        Friend ReadOnly Property center_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Country
            End Get
        End Property
        
        Friend ReadOnly Property center_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property center_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Fax
            End Get
        End Property
        
        Friend ReadOnly Property center_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Email
            End Get
        End Property
        
        Friend ReadOnly Property center_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Web
            End Get
        End Property
        
        Friend ReadOnly Property center_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property center_EUTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_EUTaxNumber
            End Get
        End Property
        
        Friend ReadOnly Property center_CompanyLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CompanyLogo
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCenterRow
            Get
                Return CType(Me.Rows(index),istCenterRow)
            End Get
        End Property
        
        Public Overloads Sub AddistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCenterDataTable = CType(MyBase.Clone,istCenterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCenterDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columncenter_UniId = MyBase.Columns("center_UniId")
            Me.columncenter_Name = MyBase.Columns("center_Name")
            Me.columncenter_ShortName = MyBase.Columns("center_ShortName")
            Me.columncenter_PostCode = MyBase.Columns("center_PostCode")
            Me.columncenter_City = MyBase.Columns("center_City")
            Me.columncenter_Address = MyBase.Columns("center_Address")
            Me.columncenter_Country = MyBase.Columns("center_Country")
            Me.columncenter_Telephone = MyBase.Columns("center_Telephone")
            Me.columncenter_Fax = MyBase.Columns("center_Fax")
            Me.columncenter_Email = MyBase.Columns("center_Email")
            Me.columncenter_Web = MyBase.Columns("center_Web")
            Me.columncenter_TaxNumber = MyBase.Columns("center_TaxNumber")
            Me.columncenter_EUTaxNumber = MyBase.Columns("center_EUTaxNumber")
            Me.columncenter_CompanyLogo = MyBase.Columns("center_CompanyLogo")
        End Sub
        
        Private Sub InitClass()
            Me.columncenter_UniId = New Global.System.Data.DataColumn("center_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniId)
            Me.columncenter_Name = New Global.System.Data.DataColumn("center_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Name)
            Me.columncenter_ShortName = New Global.System.Data.DataColumn("center_ShortName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ShortName)
            Me.columncenter_PostCode = New Global.System.Data.DataColumn("center_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PostCode)
            Me.columncenter_City = New Global.System.Data.DataColumn("center_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_City)
            Me.columncenter_Address = New Global.System.Data.DataColumn("center_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Address)
            Me.columncenter_Country = New Global.System.Data.DataColumn("center_Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Country)
            Me.columncenter_Telephone = New Global.System.Data.DataColumn("center_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Telephone)
            Me.columncenter_Fax = New Global.System.Data.DataColumn("center_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Fax)
            Me.columncenter_Email = New Global.System.Data.DataColumn("center_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Email)
            Me.columncenter_Web = New Global.System.Data.DataColumn("center_Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Web)
            Me.columncenter_TaxNumber = New Global.System.Data.DataColumn("center_TaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TaxNumber)
            Me.columncenter_EUTaxNumber = New Global.System.Data.DataColumn("center_EUTaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_EUTaxNumber)
            Me.columncenter_CompanyLogo = New Global.System.Data.DataColumn("center_CompanyLogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CompanyLogo)
        End Sub
        
        Public Function NewistCenterRow() As istCenterRow
            Return CType(Me.NewRow,istCenterRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCenterRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCenterRow)
        End Function
        
        Public Sub RemoveistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCenterRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCenter As istCenterDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCenter = CType(Me.Table,istCenterDataTable)
        End Sub
        
        Public Property center_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_UniIdColumn) = value
            End Set
        End Property
        
        Public Property center_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_NameColumn) = value
            End Set
        End Property
        
        Public Property center_ShortName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ShortNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ShortNameColumn) = value
            End Set
        End Property
        
        Public Property center_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property center_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CityColumn) = value
            End Set
        End Property
        
        Public Property center_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_AddressColumn) = value
            End Set
        End Property
        
        Public Property center_Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CountryColumn) = value
            End Set
        End Property
        
        Public Property center_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_TelephoneColumn) = value
            End Set
        End Property
        
        Public Property center_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FaxColumn) = value
            End Set
        End Property
        
        Public Property center_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_EmailColumn) = value
            End Set
        End Property
        
        Public Property center_Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_WebColumn) = value
            End Set
        End Property
        
        Public Property center_TaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_TaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_TaxNumberColumn) = value
            End Set
        End Property
        
        Public Property center_EUTaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_EUTaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_EUTaxNumberColumn) = value
            End Set
        End Property
        
        Public Property center_CompanyLogo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CompanyLogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CompanyLogoColumn) = value
            End Set
        End Property
        
        Public Function Iscenter_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniIdColumn)
        End Function
        
        Public Sub Setcenter_UniIdNull()
            Me(Me.tableistCenter.center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NameColumn)
        End Function
        
        Public Sub Setcenter_NameNull()
            Me(Me.tableistCenter.center_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ShortNameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ShortNameColumn)
        End Function
        
        Public Sub Setcenter_ShortNameNull()
            Me(Me.tableistCenter.center_ShortNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PostCodeColumn)
        End Function
        
        Public Sub Setcenter_PostCodeNull()
            Me(Me.tableistCenter.center_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CityNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CityColumn)
        End Function
        
        Public Sub Setcenter_CityNull()
            Me(Me.tableistCenter.center_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AddressColumn)
        End Function
        
        Public Sub Setcenter_AddressNull()
            Me(Me.tableistCenter.center_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CountryNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CountryColumn)
        End Function
        
        Public Sub Setcenter_CountryNull()
            Me(Me.tableistCenter.center_CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TelephoneColumn)
        End Function
        
        Public Sub Setcenter_TelephoneNull()
            Me(Me.tableistCenter.center_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FaxNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FaxColumn)
        End Function
        
        Public Sub Setcenter_FaxNull()
            Me(Me.tableistCenter.center_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_EmailNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_EmailColumn)
        End Function
        
        Public Sub Setcenter_EmailNull()
            Me(Me.tableistCenter.center_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_WebNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_WebColumn)
        End Function
        
        Public Sub Setcenter_WebNull()
            Me(Me.tableistCenter.center_WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TaxNumberColumn)
        End Function
        
        Public Sub Setcenter_TaxNumberNull()
            Me(Me.tableistCenter.center_TaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_EUTaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_EUTaxNumberColumn)
        End Function
        
        Public Sub Setcenter_EUTaxNumberNull()
            Me(Me.tableistCenter.center_EUTaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CompanyLogoNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CompanyLogoColumn)
        End Function
        
        Public Sub Setcenter_CompanyLogoNull()
            Me(Me.tableistCenter.center_CompanyLogoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntransstation_UniId As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnres_TechId As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istTransportStation")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property transstation_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_UniId
            End Get
        End Property
        
        Friend ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportStationRow
            Get
                Return CType(Me.Rows(index),istTransportStationRow)
            End Get
        End Property
        
        Public Overloads Sub AddistTransportStationRow(ByVal row As istTransportStationRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportStationDataTable = CType(MyBase.Clone,istTransportStationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportStationDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columntransstation_UniId = MyBase.Columns("transstation_UniId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
        End Sub
        
        Private Sub InitClass()
            Me.columntransstation_UniId = New Global.System.Data.DataColumn("transstation_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_UniId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnres_TechId = New Global.System.Data.DataColumn("res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TechId)
        End Sub
        
        Public Function NewistTransportStationRow() As istTransportStationRow
            Return CType(Me.NewRow,istTransportStationRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportStationRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportStationRow)
        End Function
        
        Public Sub RemoveistTransportStationRow(ByVal row As istTransportStationRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStationRow
        Inherits Global.System.Data.DataRow
        
        Private tableistTransportStation As istTransportStationDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportStation = CType(Me.Table,istTransportStationDataTable)
        End Sub
        
        Public Property transstation_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.NameColumn) = value
            End Set
        End Property
        
        Public Property res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.res_TechIdColumn) = value
            End Set
        End Property
        
        Public Function Istransstation_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_UniIdColumn)
        End Function
        
        Public Sub Settransstation_UniIdNull()
            Me(Me.tableistTransportStation.transstation_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.NameColumn)
        End Function
        
        Public Sub SetNameNull()
            Me(Me.tableistTransportStation.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableistTransportStation.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class PassangerListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpass_name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("PassangerList")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property pass_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PassangerListRow
            Get
                Return CType(Me.Rows(index),PassangerListRow)
            End Get
        End Property
        
        Public Overloads Sub AddPassangerListRow(ByVal row As PassangerListRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PassangerListDataTable = CType(MyBase.Clone,PassangerListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PassangerListDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnpass_name = MyBase.Columns("pass_name")
        End Sub
        
        Private Sub InitClass()
            Me.columnpass_name = New Global.System.Data.DataColumn("pass_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_name)
        End Sub
        
        Public Function NewPassangerListRow() As PassangerListRow
            Return CType(Me.NewRow,PassangerListRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PassangerListRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PassangerListRow)
        End Function
        
        Public Sub RemovePassangerListRow(ByVal row As PassangerListRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class PassangerListRow
        Inherits Global.System.Data.DataRow
        
        Private tablePassangerList As PassangerListDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePassangerList = CType(Me.Table,PassangerListDataTable)
        End Sub
        
        Public Property pass_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePassangerList.pass_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePassangerList.pass_nameColumn) = value
            End Set
        End Property
        
        Public Function Ispass_nameNull() As Boolean
            Return Me.IsNull(Me.tablePassangerList.pass_nameColumn)
        End Function
        
        Public Sub Setpass_nameNull()
            Me(Me.tablePassangerList.pass_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
