Option Strict Off
Option Explicit On

Partial Public Class UniqueReportDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnuser_UniId = New Global.System.Data.DataColumn("user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_UniId)
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_SysActive = New Global.System.Data.DataColumn("user_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_SysActive)
            Me.columnuser_office_TechId = New Global.System.Data.DataColumn("user_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_office_TechId)
            Me.columnuser_changeoffice_TechId = New Global.System.Data.DataColumn("user_changeoffice_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_changeoffice_TechId)
            Me.columnuser_ChangeDateTo = New Global.System.Data.DataColumn("user_ChangeDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_ChangeDateTo)
            Me.columnuser_ChangeDateFrom = New Global.System.Data.DataColumn("user_ChangeDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_ChangeDateFrom)
            Me.columnuser_Login = New Global.System.Data.DataColumn("user_Login", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Login)
            Me.columnuser_Password = New Global.System.Data.DataColumn("user_Password", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Password)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
            Me.columnuser_Nick = New Global.System.Data.DataColumn("user_Nick", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Nick)
            Me.columnuser_Active = New Global.System.Data.DataColumn("user_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Active)
            Me.columnuser_Code = New Global.System.Data.DataColumn("user_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Code)
            Me.columnuser_Activity = New Global.System.Data.DataColumn("user_Activity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Activity)
            Me.columnuser_DateOfBirth = New Global.System.Data.DataColumn("user_DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_DateOfBirth)
            Me.columnuser_BirthPlace = New Global.System.Data.DataColumn("user_BirthPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_BirthPlace)
            Me.columnuser_MotherName = New Global.System.Data.DataColumn("user_MotherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_MotherName)
            Me.columnuser_MaidenName = New Global.System.Data.DataColumn("user_MaidenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_MaidenName)
            Me.columnuser_IDCardNumber = New Global.System.Data.DataColumn("user_IDCardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_IDCardNumber)
            Me.columnuser_TAJNumber = New Global.System.Data.DataColumn("user_TAJNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TAJNumber)
            Me.columnuser_TaxNumber = New Global.System.Data.DataColumn("user_TaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TaxNumber)
            Me.columnuser_PensionOrg = New Global.System.Data.DataColumn("user_PensionOrg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_PensionOrg)
            Me.columnuser_PensionNumber = New Global.System.Data.DataColumn("user_PensionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_PensionNumber)
            Me.columnuser_DateOfJoin = New Global.System.Data.DataColumn("user_DateOfJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_DateOfJoin)
            Me.columnuser_DateOfLeave = New Global.System.Data.DataColumn("user_DateOfLeave", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_DateOfLeave)
            Me.columnuser_Holidays = New Global.System.Data.DataColumn("user_Holidays", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Holidays)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UniqueReportDSKey3", New Global.System.Data.DataColumn() {Me.columnuser_UniId}, true))
            Me.columnuser_UniId.AutoIncrement = true
            Me.columnuser_UniId.AllowDBNull = false
            Me.columnuser_UniId.ReadOnly = true
            Me.columnuser_UniId.Unique = true
        End Sub
        
        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow,istUserRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istUserRowChangedEvent) Is Nothing) Then
                RaiseEvent istUserRowChanged(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istUserRowChangingEvent) Is Nothing) Then
                RaiseEvent istUserRowChanging(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent istUserRowDeleted(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent istUserRowDeleting(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow
        
        Private tableistUser As istUserDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub
        
        Public Property user_UniId() As Integer
            Get
                Return CType(Me(Me.tableistUser.user_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistUser.user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property user_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_changeoffice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_changeoffice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_changeoffice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_ChangeDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_ChangeDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_ChangeDateToColumn) = value
            End Set
        End Property
        
        Public Property user_ChangeDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_ChangeDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_ChangeDateFromColumn) = value
            End Set
        End Property
        
        Public Property user_Login() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_LoginColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_LoginColumn) = value
            End Set
        End Property
        
        Public Property user_Password() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_PasswordColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_PasswordColumn) = value
            End Set
        End Property
        
        Public Property user_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_NameColumn) = value
            End Set
        End Property
        
        Public Property user_Nick() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_NickColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_NickColumn) = value
            End Set
        End Property
        
        Public Property user_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_ActiveColumn) = value
            End Set
        End Property
        
        Public Property user_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_CodeColumn) = value
            End Set
        End Property
        
        Public Property user_Activity() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_ActivityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_ActivityColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_DateOfBirthColumn) = value
            End Set
        End Property
        
        Public Property user_BirthPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_BirthPlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_BirthPlaceColumn) = value
            End Set
        End Property
        
        Public Property user_MotherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_MotherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_MotherNameColumn) = value
            End Set
        End Property
        
        Public Property user_MaidenName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_MaidenNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_MaidenNameColumn) = value
            End Set
        End Property
        
        Public Property user_IDCardNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_IDCardNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_IDCardNumberColumn) = value
            End Set
        End Property
        
        Public Property user_TAJNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_TAJNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_TAJNumberColumn) = value
            End Set
        End Property
        
        Public Property user_TaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_TaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_TaxNumberColumn) = value
            End Set
        End Property
        
        Public Property user_PensionOrg() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_PensionOrgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_PensionOrgColumn) = value
            End Set
        End Property
        
        Public Property user_PensionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_PensionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_PensionNumberColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfJoin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_DateOfJoinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_DateOfJoinColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfLeave() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_DateOfLeaveColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_DateOfLeaveColumn) = value
            End Set
        End Property
        
        Public Property user_Holidays() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_HolidaysColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_HolidaysColumn) = value
            End Set
        End Property
        
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TechIdColumn)
        End Function
        
        Public Sub Setuser_TechIdNull()
            Me(Me.tableistUser.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_SysActiveColumn)
        End Function
        
        Public Sub Setuser_SysActiveNull()
            Me(Me.tableistUser.user_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_office_TechIdColumn)
        End Function
        
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableistUser.user_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_changeoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_changeoffice_TechIdColumn)
        End Function
        
        Public Sub Setuser_changeoffice_TechIdNull()
            Me(Me.tableistUser.user_changeoffice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateToNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_ChangeDateToColumn)
        End Function
        
        Public Sub Setuser_ChangeDateToNull()
            Me(Me.tableistUser.user_ChangeDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateFromNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_ChangeDateFromColumn)
        End Function
        
        Public Sub Setuser_ChangeDateFromNull()
            Me(Me.tableistUser.user_ChangeDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_LoginColumn)
        End Function
        
        Public Sub Setuser_LoginNull()
            Me(Me.tableistUser.user_LoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_PasswordColumn)
        End Function
        
        Public Sub Setuser_PasswordNull()
            Me(Me.tableistUser.user_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NameColumn)
        End Function
        
        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NickNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NickColumn)
        End Function
        
        Public Sub Setuser_NickNull()
            Me(Me.tableistUser.user_NickColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_ActiveColumn)
        End Function
        
        Public Sub Setuser_ActiveNull()
            Me(Me.tableistUser.user_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_CodeColumn)
        End Function
        
        Public Sub Setuser_CodeNull()
            Me(Me.tableistUser.user_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActivityNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_ActivityColumn)
        End Function
        
        Public Sub Setuser_ActivityNull()
            Me(Me.tableistUser.user_ActivityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_DateOfBirthColumn)
        End Function
        
        Public Sub Setuser_DateOfBirthNull()
            Me(Me.tableistUser.user_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_BirthPlaceNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_BirthPlaceColumn)
        End Function
        
        Public Sub Setuser_BirthPlaceNull()
            Me(Me.tableistUser.user_BirthPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_MotherNameColumn)
        End Function
        
        Public Sub Setuser_MotherNameNull()
            Me(Me.tableistUser.user_MotherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MaidenNameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_MaidenNameColumn)
        End Function
        
        Public Sub Setuser_MaidenNameNull()
            Me(Me.tableistUser.user_MaidenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_IDCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_IDCardNumberColumn)
        End Function
        
        Public Sub Setuser_IDCardNumberNull()
            Me(Me.tableistUser.user_IDCardNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TAJNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TAJNumberColumn)
        End Function
        
        Public Sub Setuser_TAJNumberNull()
            Me(Me.tableistUser.user_TAJNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TaxNumberColumn)
        End Function
        
        Public Sub Setuser_TaxNumberNull()
            Me(Me.tableistUser.user_TaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionOrgNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_PensionOrgColumn)
        End Function
        
        Public Sub Setuser_PensionOrgNull()
            Me(Me.tableistUser.user_PensionOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_PensionNumberColumn)
        End Function
        
        Public Sub Setuser_PensionNumberNull()
            Me(Me.tableistUser.user_PensionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfJoinNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_DateOfJoinColumn)
        End Function
        
        Public Sub Setuser_DateOfJoinNull()
            Me(Me.tableistUser.user_DateOfJoinColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfLeaveNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_DateOfLeaveColumn)
        End Function
        
        Public Sub Setuser_DateOfLeaveNull()
            Me(Me.tableistUser.user_DateOfLeaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_HolidaysNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_HolidaysColumn)
        End Function
        
    End Class
    
End Class
