Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnprog_UniId = New Global.System.Data.DataColumn("prog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_UniId)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
            Me.columnrespass_UniId = New Global.System.Data.DataColumn("respass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_UniId)
            Me.columnrespass_Name = New Global.System.Data.DataColumn("respass_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Name)
            Me.columnrespass_DateOfBirth = New Global.System.Data.DataColumn("respass_DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_DateOfBirth)
            Me.columnrespass_Main = New Global.System.Data.DataColumn("respass_Main", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Main)
            Me.columnresturn_UniId = New Global.System.Data.DataColumn("resturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_UniId)
            Me.columnresturn_SysActive = New Global.System.Data.DataColumn("resturn_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_SysActive)
            Me.columnresturn_res_TechId = New Global.System.Data.DataColumn("resturn_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_res_TechId)
            Me.columnresturn_Name = New Global.System.Data.DataColumn("resturn_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_Name)
            Me.columnresturn_DateFrom = New Global.System.Data.DataColumn("resturn_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_DateFrom)
            Me.columnresturn_DateTo = New Global.System.Data.DataColumn("resturn_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_DateTo)
            Me.columnresturn_HeadCount = New Global.System.Data.DataColumn("resturn_HeadCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_HeadCount)
            Me.columnrespassturn_UniId = New Global.System.Data.DataColumn("respassturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_UniId)
            Me.columnrespassturn_SysActive = New Global.System.Data.DataColumn("respassturn_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_SysActive)
            Me.columnrespassturn_res_TechId = New Global.System.Data.DataColumn("respassturn_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_res_TechId)
            Me.columnrespassturn_respass_UniId = New Global.System.Data.DataColumn("respassturn_respass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_respass_UniId)
            Me.columnrespassturn_resturn_UniId = New Global.System.Data.DataColumn("respassturn_resturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_resturn_UniId)
            Me.columnrespassturn_accom_UniId = New Global.System.Data.DataColumn("respassturn_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_accom_UniId)
            Me.columnrespassturn_roomtype_UniId = New Global.System.Data.DataColumn("respassturn_roomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_roomtype_UniId)
            Me.columnrespassturn_supply_UniId = New Global.System.Data.DataColumn("respassturn_supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_supply_UniId)
            Me.columnrespassturn_transtype_UniId = New Global.System.Data.DataColumn("respassturn_transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_transtype_UniId)
            Me.columnroomtype_Name = New Global.System.Data.DataColumn("roomtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Name)
            Me.columnsupply_UniId = New Global.System.Data.DataColumn("supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_UniId)
            Me.columnsupply_SysActive = New Global.System.Data.DataColumn("supply_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_SysActive)
            Me.columnsupply_NameHun = New Global.System.Data.DataColumn("supply_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameHun)
            Me.columnsupply_NameEng = New Global.System.Data.DataColumn("supply_NameEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameEng)
            Me.columnsupply_NameGer = New Global.System.Data.DataColumn("supply_NameGer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameGer)
            Me.columnsupply_Code = New Global.System.Data.DataColumn("supply_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_Code)
            Me.columnaccom_Name = New Global.System.Data.DataColumn("accom_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Name)
            Me.columnaccom_UniId = New Global.System.Data.DataColumn("accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_UniId)
            Me.columntranstype_Name = New Global.System.Data.DataColumn("transtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_Name)
            Me.columntranstype_UniId = New Global.System.Data.DataColumn("transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_UniId)
            Me.columnres_Adult = New Global.System.Data.DataColumn("res_Adult", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Adult)
            Me.columnres_Child = New Global.System.Data.DataColumn("res_Child", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Child)
            Me.columnres_Infant = New Global.System.Data.DataColumn("res_Infant", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Infant)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_DateFrom = New Global.System.Data.DataColumn("res_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New Global.System.Data.DataColumn("res_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columncity_UniId = New Global.System.Data.DataColumn("city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columncity_Name = New Global.System.Data.DataColumn("city_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
            Me.columnTurnDate = New Global.System.Data.DataColumn("TurnDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurnDate)
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New Global.System.Data.DataColumn("country_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
            Me.columnregion_UniId = New Global.System.Data.DataColumn("region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columnregion_Name = New Global.System.Data.DataColumn("region_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_Name)
            Me.columnroomtype_ForeignName = New Global.System.Data.DataColumn("roomtype_ForeignName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_ForeignName)
            Me.columntranstype_NameEng = New Global.System.Data.DataColumn("transtype_NameEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_NameEng)
            Me.columnTurnCount = New Global.System.Data.DataColumn("TurnCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurnCount)
            Me.columnFoglalas = New Global.System.Data.DataColumn("Foglalas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoglalas)
            Me.columnSzallas = New Global.System.Data.DataColumn("Szallas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzallas)
            Me.columnresdet_DateFrom = New Global.System.Data.DataColumn("resdet_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateFrom)
            Me.columnresdet_DateTo = New Global.System.Data.DataColumn("resdet_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateTo)
            Me.columnaccomroomtype_ForeignAttribute = New Global.System.Data.DataColumn("accomroomtype_ForeignAttribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_ForeignAttribute)
            Me.columnprog_UniId.AllowDBNull = false
            Me.columnrespass_UniId.AllowDBNull = false
            Me.columnresturn_UniId.AllowDBNull = false
            Me.columnrespassturn_UniId.AllowDBNull = false
            Me.columnroomtype_Name.ReadOnly = true
            Me.columnTurnDate.ReadOnly = true
            Me.columnroomtype_ForeignName.ReadOnly = true
            Me.columnTurnCount.ReadOnly = true
            Me.columnresdet_DateFrom.ReadOnly = true
            Me.columnresdet_DateTo.ReadOnly = true
        End Sub
        
        Public Function NewisvPassengerListRow() As isvPassengerListRow
            Return CType(Me.NewRow,isvPassengerListRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvPassengerListRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvPassengerListRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.isvPassengerListRowChangedEvent) Is Nothing) Then
                RaiseEvent isvPassengerListRowChanged(Me, New isvPassengerListRowChangeEvent(CType(e.Row,isvPassengerListRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.isvPassengerListRowChangingEvent) Is Nothing) Then
                RaiseEvent isvPassengerListRowChanging(Me, New isvPassengerListRowChangeEvent(CType(e.Row,isvPassengerListRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.isvPassengerListRowDeletedEvent) Is Nothing) Then
                RaiseEvent isvPassengerListRowDeleted(Me, New isvPassengerListRowChangeEvent(CType(e.Row,isvPassengerListRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.isvPassengerListRowDeletingEvent) Is Nothing) Then
                RaiseEvent isvPassengerListRowDeleting(Me, New isvPassengerListRowChangeEvent(CType(e.Row,isvPassengerListRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveisvPassengerListRow(ByVal row As isvPassengerListRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvPassengerListRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvPassengerList As isvPassengerListDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvPassengerList = CType(Me.Table,isvPassengerListDataTable)
        End Sub
        
        Public Property prog_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerList.prog_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerList.prog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.prog_NameColumn) = value
            End Set
        End Property
        
        Public Property respass_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerList.respass_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerList.respass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respass_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respass_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respass_NameColumn) = value
            End Set
        End Property
        
        Public Property respass_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respass_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respass_DateOfBirthColumn) = value
            End Set
        End Property
        
        Public Property respass_Main() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respass_MainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respass_MainColumn) = value
            End Set
        End Property
        
        Public Property resturn_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerList.resturn_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerList.resturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resturn_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.resturn_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.resturn_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property resturn_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.resturn_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.resturn_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resturn_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.resturn_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.resturn_NameColumn) = value
            End Set
        End Property
        
        Public Property resturn_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.resturn_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.resturn_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resturn_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.resturn_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.resturn_DateToColumn) = value
            End Set
        End Property
        
        Public Property resturn_HeadCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.resturn_HeadCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.resturn_HeadCountColumn) = value
            End Set
        End Property
        
        Public Property respassturn_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerList.respassturn_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerList.respassturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respassturn_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respassturn_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property respassturn_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respassturn_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respassturn_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_respass_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respassturn_respass_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respassturn_respass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respassturn_resturn_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respassturn_resturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respassturn_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respassturn_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_roomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respassturn_roomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respassturn_roomtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respassturn_supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respassturn_supply_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.respassturn_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.respassturn_transtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property roomtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.roomtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.roomtype_NameColumn) = value
            End Set
        End Property
        
        Public Property supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.supply_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supply_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.supply_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.supply_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property supply_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.supply_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.supply_NameHunColumn) = value
            End Set
        End Property
        
        Public Property supply_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.supply_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.supply_NameEngColumn) = value
            End Set
        End Property
        
        Public Property supply_NameGer() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.supply_NameGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.supply_NameGerColumn) = value
            End Set
        End Property
        
        Public Property supply_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.supply_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.supply_CodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
