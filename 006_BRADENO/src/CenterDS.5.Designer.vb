Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel

Partial Public Class CenterDS
    Inherits DataSet

    Partial Public Class istTokenStatusDataTable
        Inherits DataTable

        Private columntokenstat_UniId As DataColumn
        Private columntokenstat_Name As DataColumn

        Private Sub InitClass()
            Me.columntokenstat_UniId = New DataColumn("tokenstat_UniId", GetType(Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntokenstat_UniId)
            Me.columntokenstat_Name = New DataColumn("tokenstat_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntokenstat_Name)
            Me.Constraints.Add(New UniqueConstraint("CenterDSKey6", New DataColumn() {Me.columntokenstat_UniId}, True))
            Me.columntokenstat_UniId.AutoIncrement = True
            Me.columntokenstat_UniId.AllowDBNull = False
            Me.columntokenstat_UniId.ReadOnly = True
            Me.columntokenstat_UniId.Unique = True
        End Sub

        Public Function NewistTokenStatusRow() As istTokenStatusRow
            Return CType(Me.NewRow, istTokenStatusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istTokenStatusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istTokenStatusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTokenStatusRowChangedEvent) Is Nothing) Then
                RaiseEvent istTokenStatusRowChanged(Me, New istTokenStatusRowChangeEvent(CType(e.Row, istTokenStatusRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTokenStatusRowChangingEvent) Is Nothing) Then
                RaiseEvent istTokenStatusRowChanging(Me, New istTokenStatusRowChangeEvent(CType(e.Row, istTokenStatusRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTokenStatusRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTokenStatusRowDeleted(Me, New istTokenStatusRowChangeEvent(CType(e.Row, istTokenStatusRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTokenStatusRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTokenStatusRowDeleting(Me, New istTokenStatusRowChangeEvent(CType(e.Row, istTokenStatusRow), e.Action))
            End If
        End Sub

        Public Sub RemoveistTokenStatusRow(ByVal row As istTokenStatusRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istTokenStatusRow
        Inherits DataRow

        Private tableistTokenStatus As istTokenStatusDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTokenStatus = CType(Me.Table, istTokenStatusDataTable)
        End Sub

        Public Property tokenstat_UniId() As Int32
            Get
                Return CType(Me(Me.tableistTokenStatus.tokenstat_UniIdColumn), Int32)
            End Get
            Set(ByVal value As Int32)
                Me(Me.tableistTokenStatus.tokenstat_UniIdColumn) = value
            End Set
        End Property

        Public Property tokenstat_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistTokenStatus.tokenstat_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistTokenStatus.tokenstat_NameColumn) = value
            End Set
        End Property

        Public Function Istokenstat_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTokenStatus.tokenstat_NameColumn)
        End Function

        Public Sub Settokenstat_NameNull()
            Me(Me.tableistTokenStatus.tokenstat_NameColumn) = System.Convert.DBNull
        End Sub
    End Class


    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istTokenStatusRowChangeEvent
        Inherits EventArgs

        Private eventRow As istTokenStatusRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istTokenStatusRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istTokenStatusRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istOfficeDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Public Event istOfficeRowChanged As istOfficeRowChangeEventHandler
        Public Event istOfficeRowChanging As istOfficeRowChangeEventHandler
        Public Event istOfficeRowDeleted As istOfficeRowChangeEventHandler
        Public Event istOfficeRowDeleting As istOfficeRowChangeEventHandler

        Private columnoffice_TechId As DataColumn
        Private columnoffice_Name As DataColumn

        Friend Sub New()
            MyBase.New("istOffice")
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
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

        <BrowsableAttribute(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property office_TechIdColumn() As DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property

        Friend ReadOnly Property office_NameColumn() As DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index), istOfficeRow)
            End Get
        End Property

        Public Overloads Sub AddistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistOfficeRow(ByVal office_TechId As Int32, ByVal office_Name As String) As istOfficeRow
            Dim rowistOfficeRow As istOfficeRow = CType(Me.NewRow, istOfficeRow)
            rowistOfficeRow.ItemArray = New Object() {office_TechId, office_Name}
            Me.Rows.Add(rowistOfficeRow)
            Return rowistOfficeRow
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone, istOfficeDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istOfficeDataTable
        End Function

        Friend Sub InitVars()
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
        End Sub

        Private Sub InitClass()
            Me.columnoffice_TechId = New DataColumn("office_TechId", GetType(Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New DataColumn("office_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
        End Sub

        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow, istOfficeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istOfficeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istOfficeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istOfficeRowChangedEvent) Is Nothing) Then
                RaiseEvent istOfficeRowChanged(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istOfficeRowChangingEvent) Is Nothing) Then
                RaiseEvent istOfficeRowChanging(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istOfficeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istOfficeRowDeleted(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istOfficeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istOfficeRowDeleting(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
            End If
        End Sub

        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istOfficeRow
        Inherits DataRow

        Private tableistOffice As istOfficeDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table, istOfficeDataTable)
        End Sub

        Public Property office_TechId() As Int32
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_TechIdColumn), Int32)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Int32)
                Me(Me.tableistOffice.office_TechIdColumn) = value
            End Set
        End Property

        Public Property office_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistOffice.office_NameColumn) = value
            End Set
        End Property

        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_TechIdColumn)
        End Function

        Public Sub Setoffice_TechIdNull()
            Me(Me.tableistOffice.office_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_NameColumn)
        End Function

        Public Sub Setoffice_NameNull()
            Me(Me.tableistOffice.office_NameColumn) = System.Convert.DBNull
        End Sub
    End Class


    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istOfficeRowChangeEvent
        Inherits EventArgs

        Private eventRow As istOfficeRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istOfficeRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istOfficeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Public Event istUserRowChanged As istUserRowChangeEventHandler
        Public Event istUserRowChanging As istUserRowChangeEventHandler
        Public Event istUserRowDeleted As istUserRowChangeEventHandler
        Public Event istUserRowDeleting As istUserRowChangeEventHandler

        Private columnuser_TechId As DataColumn
        Private columnuser_Name As DataColumn

        Friend Sub New()
            MyBase.New("istUser")
            Me.InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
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

        <BrowsableAttribute(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property user_TechIdColumn() As DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property

        Friend ReadOnly Property user_NameColumn() As DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index), istUserRow)
            End Get
        End Property

        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistUserRow(ByVal user_TechId As Int32, ByVal user_Name As String) As istUserRow
            Dim rowistUserRow As istUserRow = CType(Me.NewRow, istUserRow)
            rowistUserRow.ItemArray = New Object() {user_TechId, user_Name}
            Me.Rows.Add(rowistUserRow)
            Return rowistUserRow
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone, istUserDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istUserDataTable
        End Function

        Friend Sub InitVars()
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub

        Private Sub InitClass()
            Me.columnuser_TechId = New DataColumn("user_TechId", GetType(Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New DataColumn("user_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
        End Sub

        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow, istUserRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istUserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istUserRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istUserRowChangedEvent) Is Nothing) Then
                RaiseEvent istUserRowChanged(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istUserRowChangingEvent) Is Nothing) Then
                RaiseEvent istUserRowChanging(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent istUserRowDeleted(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent istUserRowDeleting(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
            End If
        End Sub

        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserRow
        Inherits DataRow

        Private tableistUser As istUserDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table, istUserDataTable)
        End Sub

        Public Property user_TechId() As Int32
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_TechIdColumn), Int32)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Int32)
                Me(Me.tableistUser.user_TechIdColumn) = value
            End Set
        End Property

        Public Property user_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistUser.user_NameColumn) = value
            End Set
        End Property

        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TechIdColumn)
        End Function

        Public Sub Setuser_TechIdNull()
            Me(Me.tableistUser.user_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NameColumn)
        End Function

        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = System.Convert.DBNull
        End Sub
    End Class


    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserRowChangeEvent
        Inherits EventArgs

        Private eventRow As istUserRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istUserRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istUserRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub istBankAccountRowChangeEventHandler(ByVal sender As Object, ByVal e As istBankAccountRowChangeEvent)

    Public Delegate Sub istBookKeeperRowChangeEventHandler(ByVal sender As Object, ByVal e As istBookKeeperRowChangeEvent)

    Public Delegate Sub istCenterRowChangeEventHandler(ByVal sender As Object, ByVal e As istCenterRowChangeEvent)

    Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)

    Public Delegate Sub istInvoiceTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istInvoiceTypeRowChangeEvent)

    Public Delegate Sub istOfficeRowChangeEventHandler(ByVal sender As Object, ByVal e As istOfficeRowChangeEvent)

    Public Delegate Sub istPretenceRowChangeEventHandler(ByVal sender As Object, ByVal e As istPretenceRowChangeEvent)

    Public Delegate Sub istRealizeServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As istRealizeServiceRowChangeEvent)

    Public Delegate Sub istTokenStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As istTokenStatusRowChangeEvent)

    Public Delegate Sub istTravelAgencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istTravelAgencyRowChangeEvent)

    Public Delegate Sub istUserRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserRowChangeEvent)

End Class
