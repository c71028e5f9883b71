Partial Public Class InsurancePolicyDS
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceCompanyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columninsco_UniId As Global.System.Data.DataColumn

        Private columninsco_TechId As Global.System.Data.DataColumn

        Private columninsco_SysActive As Global.System.Data.DataColumn

        Private columninsco_Name As Global.System.Data.DataColumn

        Private columninsco_CompanyName As Global.System.Data.DataColumn

        Private columninsco_PostCode As Global.System.Data.DataColumn

        Private columninsco_city_UniId As Global.System.Data.DataColumn

        Private columninsco_Address As Global.System.Data.DataColumn

        Private columninsco_Email As Global.System.Data.DataColumn

        Private columninsco_Fax As Global.System.Data.DataColumn

        Private columninsco_Telephone As Global.System.Data.DataColumn

        Private columninsco_Active As Global.System.Data.DataColumn

        Private columninsco_InvoiceEnabled As Global.System.Data.DataColumn

        Private columninsco_InvoiceStorno As Global.System.Data.DataColumn

        Private columninsco_CenterCode As Global.System.Data.DataColumn

        Public Event istInsuranceCompanyRowChanged As istInsuranceCompanyRowChangeEventHandler

        Public Event istInsuranceCompanyRowChanging As istInsuranceCompanyRowChangeEventHandler

        Public Event istInsuranceCompanyRowDeleting As istInsuranceCompanyRowChangeEventHandler

        Public Event istInsuranceCompanyRowDeleted As istInsuranceCompanyRowChangeEventHandler

        Friend Sub New()
            MyBase.New("istInsuranceCompany")
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property insco_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_UniId
            End Get
        End Property

        Friend ReadOnly Property insco_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_TechId
            End Get
        End Property

        Friend ReadOnly Property insco_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_SysActive
            End Get
        End Property

        Friend ReadOnly Property insco_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_Name
            End Get
        End Property

        Friend ReadOnly Property insco_CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_CompanyName
            End Get
        End Property

        Friend ReadOnly Property insco_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_PostCode
            End Get
        End Property

        Friend ReadOnly Property insco_city_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_city_UniId
            End Get
        End Property

        Friend ReadOnly Property insco_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_Address
            End Get
        End Property

        Friend ReadOnly Property insco_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_Email
            End Get
        End Property

        Friend ReadOnly Property insco_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_Fax
            End Get
        End Property

        Friend ReadOnly Property insco_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_Telephone
            End Get
        End Property

        Friend ReadOnly Property insco_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_Active
            End Get
        End Property

        Friend ReadOnly Property insco_InvoiceEnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_InvoiceEnabled
            End Get
        End Property

        Friend ReadOnly Property insco_InvoiceStornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_InvoiceStorno
            End Get
        End Property

        Friend ReadOnly Property insco_CenterCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_CenterCode
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istInsuranceCompanyRow
            Get
                Return CType(Me.Rows(index), istInsuranceCompanyRow)
            End Get
        End Property

        Public Overloads Sub AddistInsuranceCompanyRow(ByVal row As istInsuranceCompanyRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistInsuranceCompanyRow(ByVal insco_TechId As Integer, ByVal insco_SysActive As Boolean, ByVal insco_Name As String, ByVal insco_CompanyName As String, ByVal insco_PostCode As String, ByVal insco_city_UniId As Integer, ByVal insco_Address As String, ByVal insco_Email As String, ByVal insco_Fax As String, ByVal insco_Telephone As String, ByVal insco_Active As Boolean, ByVal insco_InvoiceEnabled As Boolean, ByVal insco_InvoiceStorno As Boolean, ByVal insco_CenterCode As String) As istInsuranceCompanyRow
            Dim rowistInsuranceCompanyRow As istInsuranceCompanyRow = CType(Me.NewRow, istInsuranceCompanyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, insco_TechId, insco_SysActive, insco_Name, insco_CompanyName, insco_PostCode, insco_city_UniId, insco_Address, insco_Email, insco_Fax, insco_Telephone, insco_Active, insco_InvoiceEnabled, insco_InvoiceStorno, insco_CenterCode}
            rowistInsuranceCompanyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistInsuranceCompanyRow)
            Return rowistInsuranceCompanyRow
        End Function

        Public Function FindByinsco_UniId(ByVal insco_UniId As Integer) As istInsuranceCompanyRow
            Return CType(Me.Rows.Find(New Object() {insco_UniId}), istInsuranceCompanyRow)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istInsuranceCompanyDataTable = CType(MyBase.Clone, istInsuranceCompanyDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istInsuranceCompanyDataTable
        End Function

        Friend Sub InitVars()
            Me.columninsco_UniId = MyBase.Columns("insco_UniId")
            Me.columninsco_TechId = MyBase.Columns("insco_TechId")
            Me.columninsco_SysActive = MyBase.Columns("insco_SysActive")
            Me.columninsco_Name = MyBase.Columns("insco_Name")
            Me.columninsco_CompanyName = MyBase.Columns("insco_CompanyName")
            Me.columninsco_PostCode = MyBase.Columns("insco_PostCode")
            Me.columninsco_city_UniId = MyBase.Columns("insco_city_UniId")
            Me.columninsco_Address = MyBase.Columns("insco_Address")
            Me.columninsco_Email = MyBase.Columns("insco_Email")
            Me.columninsco_Fax = MyBase.Columns("insco_Fax")
            Me.columninsco_Telephone = MyBase.Columns("insco_Telephone")
            Me.columninsco_Active = MyBase.Columns("insco_Active")
            Me.columninsco_InvoiceEnabled = MyBase.Columns("insco_InvoiceEnabled")
            Me.columninsco_InvoiceStorno = MyBase.Columns("insco_InvoiceStorno")
            Me.columninsco_CenterCode = MyBase.Columns("insco_CenterCode")
        End Sub

        Private Sub InitClass()
            Me.columninsco_UniId = New Global.System.Data.DataColumn("insco_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_UniId)
            Me.columninsco_TechId = New Global.System.Data.DataColumn("insco_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_TechId)
            Me.columninsco_SysActive = New Global.System.Data.DataColumn("insco_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_SysActive)
            Me.columninsco_Name = New Global.System.Data.DataColumn("insco_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Name)
            Me.columninsco_CompanyName = New Global.System.Data.DataColumn("insco_CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_CompanyName)
            Me.columninsco_PostCode = New Global.System.Data.DataColumn("insco_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_PostCode)
            Me.columninsco_city_UniId = New Global.System.Data.DataColumn("insco_city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_city_UniId)
            Me.columninsco_Address = New Global.System.Data.DataColumn("insco_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Address)
            Me.columninsco_Email = New Global.System.Data.DataColumn("insco_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Email)
            Me.columninsco_Fax = New Global.System.Data.DataColumn("insco_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Fax)
            Me.columninsco_Telephone = New Global.System.Data.DataColumn("insco_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Telephone)
            Me.columninsco_Active = New Global.System.Data.DataColumn("insco_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Active)
            Me.columninsco_InvoiceEnabled = New Global.System.Data.DataColumn("insco_InvoiceEnabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_InvoiceEnabled)
            Me.columninsco_InvoiceStorno = New Global.System.Data.DataColumn("insco_InvoiceStorno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_InvoiceStorno)
            Me.columninsco_CenterCode = New Global.System.Data.DataColumn("insco_CenterCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_CenterCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("InsurancePolicyDSKey2", New Global.System.Data.DataColumn() {Me.columninsco_UniId}, True))
            Me.columninsco_UniId.AutoIncrement = True
            Me.columninsco_UniId.AllowDBNull = False
            Me.columninsco_UniId.ReadOnly = True
            Me.columninsco_UniId.Unique = True
        End Sub

        Public Function NewistInsuranceCompanyRow() As istInsuranceCompanyRow
            Return CType(Me.NewRow, istInsuranceCompanyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInsuranceCompanyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInsuranceCompanyRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInsuranceCompanyRowChanged(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInsuranceCompanyRowChanging(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInsuranceCompanyRowDeleted(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInsuranceCompanyRowDeleting(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub

        Public Sub RemoveistInsuranceCompanyRow(ByVal row As istInsuranceCompanyRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceCompanyRow
        Inherits Global.System.Data.DataRow

        Private tableistInsuranceCompany As istInsuranceCompanyDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceCompany = CType(Me.Table, istInsuranceCompanyDataTable)
        End Sub

        Public Property insco_UniId() As Integer
            Get
                Return CType(Me(Me.tableistInsuranceCompany.insco_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceCompany.insco_UniIdColumn) = value
            End Set
        End Property

        Public Property insco_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceCompany.insco_TechIdColumn) = value
            End Set
        End Property

        Public Property insco_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistInsuranceCompany.insco_SysActiveColumn) = value
            End Set
        End Property

        Public Property insco_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_NameColumn) = value
            End Set
        End Property

        Public Property insco_CompanyName() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_CompanyNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_CompanyNameColumn) = value
            End Set
        End Property

        Public Property insco_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_PostCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_PostCodeColumn) = value
            End Set
        End Property

        Public Property insco_city_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_city_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceCompany.insco_city_UniIdColumn) = value
            End Set
        End Property

        Public Property insco_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_AddressColumn) = value
            End Set
        End Property

        Public Property insco_Email() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_EmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_EmailColumn) = value
            End Set
        End Property

        Public Property insco_Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_FaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_FaxColumn) = value
            End Set
        End Property

        Public Property insco_Telephone() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_TelephoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_TelephoneColumn) = value
            End Set
        End Property

        Public Property insco_Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_ActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistInsuranceCompany.insco_ActiveColumn) = value
            End Set
        End Property

        Public Property insco_InvoiceEnabled() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_InvoiceEnabledColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistInsuranceCompany.insco_InvoiceEnabledColumn) = value
            End Set
        End Property

        Public Property insco_InvoiceStorno() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_InvoiceStornoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistInsuranceCompany.insco_InvoiceStornoColumn) = value
            End Set
        End Property

        Public Property insco_CenterCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_CenterCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_CenterCodeColumn) = value
            End Set
        End Property

        Public Function Isinsco_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_TechIdColumn)
        End Function

        Public Sub Setinsco_TechIdNull()
            Me(Me.tableistInsuranceCompany.insco_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_SysActiveColumn)
        End Function

        Public Sub Setinsco_SysActiveNull()
            Me(Me.tableistInsuranceCompany.insco_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_NameColumn)
        End Function

        Public Sub Setinsco_NameNull()
            Me(Me.tableistInsuranceCompany.insco_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_CompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_CompanyNameColumn)
        End Function

        Public Sub Setinsco_CompanyNameNull()
            Me(Me.tableistInsuranceCompany.insco_CompanyNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_PostCodeColumn)
        End Function

        Public Sub Setinsco_PostCodeNull()
            Me(Me.tableistInsuranceCompany.insco_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_city_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_city_UniIdColumn)
        End Function

        Public Sub Setinsco_city_UniIdNull()
            Me(Me.tableistInsuranceCompany.insco_city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_AddressColumn)
        End Function

        Public Sub Setinsco_AddressNull()
            Me(Me.tableistInsuranceCompany.insco_AddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_EmailNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_EmailColumn)
        End Function

        Public Sub Setinsco_EmailNull()
            Me(Me.tableistInsuranceCompany.insco_EmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_FaxNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_FaxColumn)
        End Function

        Public Sub Setinsco_FaxNull()
            Me(Me.tableistInsuranceCompany.insco_FaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_TelephoneColumn)
        End Function

        Public Sub Setinsco_TelephoneNull()
            Me(Me.tableistInsuranceCompany.insco_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_ActiveColumn)
        End Function

        Public Sub Setinsco_ActiveNull()
            Me(Me.tableistInsuranceCompany.insco_ActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_InvoiceEnabledNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_InvoiceEnabledColumn)
        End Function

        Public Sub Setinsco_InvoiceEnabledNull()
            Me(Me.tableistInsuranceCompany.insco_InvoiceEnabledColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_InvoiceStornoNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_InvoiceStornoColumn)
        End Function

        Public Sub Setinsco_InvoiceStornoNull()
            Me(Me.tableistInsuranceCompany.insco_InvoiceStornoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_CenterCodeNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_CenterCodeColumn)
        End Function

        Public Sub Setinsco_CenterCodeNull()
            Me(Me.tableistInsuranceCompany.insco_CenterCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceCompanyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istInsuranceCompanyRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istInsuranceCompanyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInsuranceCompanyRow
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
