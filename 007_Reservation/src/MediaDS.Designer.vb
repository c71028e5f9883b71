'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class MediaDS
    Inherits Global.System.Data.DataSet
    
    Private tableistMedia As istMediaDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istMedia() As istMediaDataTable
        Get
            Return Me.tableistMedia
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MediaDS = CType(MyBase.Clone,MediaDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistMedia = CType(Me.Tables("istMedia"),istMediaDataTable)
        If (Not (Me.tableistMedia) Is Nothing) Then
            Me.tableistMedia.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "MediaDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/MediaDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistMedia = New istMediaDataTable
        Me.Tables.Add(Me.tableistMedia)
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
    Public Class istMediaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnmedia_UniId As Global.System.Data.DataColumn
        
        Private columnmedia_SysActive As Global.System.Data.DataColumn
        
        Private columnmedia_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istMedia")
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
        
        Friend ReadOnly Property media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_UniId
            End Get
        End Property
        
        Friend ReadOnly Property media_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property media_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istMediaRow
            Get
                Return CType(Me.Rows(index),istMediaRow)
            End Get
        End Property
        
        Public Overloads Sub AddistMediaRow(ByVal row As istMediaRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindBymedia_UniId(ByVal media_UniId As Integer) As istMediaRow
            Return CType(Me.Rows.Find(New Object() {media_UniId}),istMediaRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istMediaDataTable = CType(MyBase.Clone,istMediaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istMediaDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnmedia_UniId = MyBase.Columns("media_UniId")
            Me.columnmedia_SysActive = MyBase.Columns("media_SysActive")
            Me.columnmedia_Name = MyBase.Columns("media_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columnmedia_UniId = New Global.System.Data.DataColumn("media_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedia_UniId)
            Me.columnmedia_SysActive = New Global.System.Data.DataColumn("media_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedia_SysActive)
            Me.columnmedia_Name = New Global.System.Data.DataColumn("media_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedia_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnmedia_UniId}, true))
            Me.columnmedia_UniId.AutoIncrement = true
            Me.columnmedia_UniId.AllowDBNull = false
            Me.columnmedia_UniId.Unique = true
        End Sub
        
        Public Function NewistMediaRow() As istMediaRow
            Return CType(Me.NewRow,istMediaRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istMediaRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istMediaRow)
        End Function
        
        Public Sub RemoveistMediaRow(ByVal row As istMediaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istMediaRow
        Inherits Global.System.Data.DataRow
        
        Private tableistMedia As istMediaDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistMedia = CType(Me.Table,istMediaDataTable)
        End Sub
        
        Public Property media_UniId() As Integer
            Get
                Return CType(Me(Me.tableistMedia.media_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistMedia.media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property media_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistMedia.media_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistMedia.media_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property media_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistMedia.media_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistMedia.media_NameColumn) = value
            End Set
        End Property
        
        Public Function Ismedia_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistMedia.media_SysActiveColumn)
        End Function
        
        Public Sub Setmedia_SysActiveNull()
            Me(Me.tableistMedia.media_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ismedia_NameNull() As Boolean
            Return Me.IsNull(Me.tableistMedia.media_NameColumn)
        End Function
        
        Public Sub Setmedia_NameNull()
            Me(Me.tableistMedia.media_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
