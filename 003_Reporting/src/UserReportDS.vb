Option Strict Off
Option Explicit On

' Typed DataSet of the favourite-report form (daldelorUserReport): the user's istUserReport rows as
' UserReportDA (istUserReportSP_Select/Insert/Update/Delete) maps them.
<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.ToolboxItem(true)>  _
Public Class UserReportDS
    Inherits System.Data.DataSet

    Private tableistUserReport As istUserReportDataTable

    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUserReport() As istUserReportDataTable
        Get
            Return Me.tableistUserReport
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As UserReportDS = CType(MyBase.Clone,UserReportDS)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableistUserReport = CType(Me.Tables("istUserReport"),istUserReportDataTable)
        If (Not (Me.tableistUserReport) Is Nothing) Then
            Me.tableistUserReport.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "UserReportDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/UserReportDS.xsd"
        Me.Locale = New System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistUserReport = New istUserReportDataTable
        Me.Tables.Add(Me.tableistUserReport)
    End Sub

    Public Delegate Sub istUserReportRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserReportRowChangeEvent)

    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUserReportDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnuserrep_UniId As DataColumn

        Private columnuserrep_user_TechId As DataColumn

        Private columnuserrep_rep_UniId As DataColumn

        Friend Sub New()
            MyBase.New("istUserReport")
            Me.InitClass
        End Sub

        <System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property userrep_UniIdColumn() As DataColumn
            Get
                Return Me.columnuserrep_UniId
            End Get
        End Property

        Friend ReadOnly Property userrep_user_TechIdColumn() As DataColumn
            Get
                Return Me.columnuserrep_user_TechId
            End Get
        End Property

        Friend ReadOnly Property userrep_rep_UniIdColumn() As DataColumn
            Get
                Return Me.columnuserrep_rep_UniId
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istUserReportRow
            Get
                Return CType(Me.Rows(index),istUserReportRow)
            End Get
        End Property

        Public Event istUserReportRowChanged As istUserReportRowChangeEventHandler

        Public Event istUserReportRowChanging As istUserReportRowChangeEventHandler

        Public Event istUserReportRowDeleted As istUserReportRowChangeEventHandler

        Public Event istUserReportRowDeleting As istUserReportRowChangeEventHandler

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istUserReportDataTable = CType(MyBase.Clone,istUserReportDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istUserReportDataTable
        End Function

        Friend Sub InitVars()
            Me.columnuserrep_UniId = Me.Columns("userrep_UniId")
            Me.columnuserrep_user_TechId = Me.Columns("userrep_user_TechId")
            Me.columnuserrep_rep_UniId = Me.Columns("userrep_rep_UniId")
        End Sub

        Private Sub InitClass()
            Me.columnuserrep_UniId = New DataColumn("userrep_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnuserrep_UniId)
            Me.columnuserrep_user_TechId = New DataColumn("userrep_user_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnuserrep_user_TechId)
            Me.columnuserrep_rep_UniId = New DataColumn("userrep_rep_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnuserrep_rep_UniId)
            Me.Constraints.Add(New UniqueConstraint("UserReportDSKey1", New DataColumn() {Me.columnuserrep_UniId}, true))
            Me.columnuserrep_UniId.AutoIncrement = true
            Me.columnuserrep_UniId.AutoIncrementSeed = -1
            Me.columnuserrep_UniId.AutoIncrementStep = -1
            Me.columnuserrep_UniId.AllowDBNull = false
            Me.columnuserrep_UniId.Unique = true
            Me.columnuserrep_user_TechId.AllowDBNull = false
            Me.columnuserrep_rep_UniId.AllowDBNull = false
        End Sub

        Public Function NewistUserReportRow() As istUserReportRow
            Return CType(Me.NewRow,istUserReportRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istUserReportRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istUserReportRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istUserReportRowChanged(Me, New istUserReportRowChangeEvent(CType(e.Row,istUserReportRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istUserReportRowChanging(Me, New istUserReportRowChangeEvent(CType(e.Row,istUserReportRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istUserReportRowDeleted(Me, New istUserReportRowChangeEvent(CType(e.Row,istUserReportRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istUserReportRowDeleting(Me, New istUserReportRowChangeEvent(CType(e.Row,istUserReportRow), e.Action))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUserReportRow
        Inherits DataRow

        Private tableistUserReport As istUserReportDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUserReport = CType(Me.Table,istUserReportDataTable)
        End Sub

        Public Property userrep_UniId() As Integer
            Get
                Return CType(Me(Me.tableistUserReport.userrep_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistUserReport.userrep_UniIdColumn) = value
            End Set
        End Property

        Public Property userrep_user_TechId() As Integer
            Get
                Return CType(Me(Me.tableistUserReport.userrep_user_TechIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistUserReport.userrep_user_TechIdColumn) = value
            End Set
        End Property

        Public Property userrep_rep_UniId() As Integer
            Get
                Return CType(Me(Me.tableistUserReport.userrep_rep_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistUserReport.userrep_rep_UniIdColumn) = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUserReportRowChangeEvent
        Inherits EventArgs

        Private eventRow As istUserReportRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istUserReportRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istUserReportRow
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
End Class
