'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class AirlineDS
    Inherits Global.System.Data.DataSet
    
    Private tableistAirline As istAirlineDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("istAirline")) Is Nothing) Then
                Me.Tables.Add(New istAirlineDataTable(ds.Tables("istAirline")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAirline() As istAirlineDataTable
        Get
            Return Me.tableistAirline
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AirlineDS = CType(MyBase.Clone,AirlineDS)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
        ds.ReadXml(reader)
        If (Not (ds.Tables("istAirline")) Is Nothing) Then
            Me.Tables.Add(New istAirlineDataTable(ds.Tables("istAirline")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Sub InitVars()
        Me.tableistAirline = CType(Me.Tables("istAirline"),istAirlineDataTable)
        If (Not (Me.tableistAirline) Is Nothing) Then
            Me.tableistAirline.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "AirlineDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/AirlineDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistAirline = New istAirlineDataTable
        Me.Tables.Add(Me.tableistAirline)
    End Sub
    
    Private Function ShouldSerializeistAirline() As Boolean
        Return false
    End Function
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub istAirlineRowChangeEventHandler(ByVal sender As Object, ByVal e As istAirlineRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAirlineDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnairline_UniId As Global.System.Data.DataColumn
        
        Private columnairline_SysActive As Global.System.Data.DataColumn
        
        Private columnairline_Name As Global.System.Data.DataColumn
        
        Private columnairline_BSPCode As Global.System.Data.DataColumn
        
        Private columnairline_QUALARACode As Global.System.Data.DataColumn
        
        Private columnairline_Important As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istAirline")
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
        
        Friend ReadOnly Property airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property airline_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property airline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Name
            End Get
        End Property
        
        Friend ReadOnly Property airline_BSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_BSPCode
            End Get
        End Property
        
        Friend ReadOnly Property airline_QUALARACodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_QUALARACode
            End Get
        End Property
        
        Friend ReadOnly Property airline_ImportantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairline_Important
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAirlineRow
            Get
                Return CType(Me.Rows(index),istAirlineRow)
            End Get
        End Property
        
        Public Event istAirlineRowDeleting As istAirlineRowChangeEventHandler
        
        Public Event istAirlineRowDeleted As istAirlineRowChangeEventHandler
        
        Public Event istAirlineRowChanging As istAirlineRowChangeEventHandler
        
        Public Event istAirlineRowChanged As istAirlineRowChangeEventHandler
        
        Public Overloads Sub AddistAirlineRow(ByVal row As istAirlineRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddistAirlineRow(ByVal airline_SysActive As Boolean, ByVal airline_Name As String, ByVal airline_BSPCode As String, ByVal airline_QUALARACode As String, ByVal airline_Important As Boolean) As istAirlineRow
            Dim rowistAirlineRow As istAirlineRow = CType(Me.NewRow,istAirlineRow)
            rowistAirlineRow.ItemArray = New Object() {Nothing, airline_SysActive, airline_Name, airline_BSPCode, airline_QUALARACode, airline_Important}
            Me.Rows.Add(rowistAirlineRow)
            Return rowistAirlineRow
        End Function
        
        Public Function FindByairline_UniId(ByVal airline_UniId As Integer) As istAirlineRow
            Return CType(Me.Rows.Find(New Object() {airline_UniId}),istAirlineRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAirlineDataTable = CType(MyBase.Clone,istAirlineDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAirlineDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnairline_UniId = MyBase.Columns("airline_UniId")
            Me.columnairline_SysActive = MyBase.Columns("airline_SysActive")
            Me.columnairline_Name = MyBase.Columns("airline_Name")
            Me.columnairline_BSPCode = MyBase.Columns("airline_BSPCode")
            Me.columnairline_QUALARACode = MyBase.Columns("airline_QUALARACode")
            Me.columnairline_Important = MyBase.Columns("airline_Important")
        End Sub
        
        Private Sub InitClass()
            Me.columnairline_UniId = New Global.System.Data.DataColumn("airline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_UniId)
            Me.columnairline_SysActive = New Global.System.Data.DataColumn("airline_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_SysActive)
            Me.columnairline_Name = New Global.System.Data.DataColumn("airline_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_Name)
            Me.columnairline_BSPCode = New Global.System.Data.DataColumn("airline_BSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_BSPCode)
            Me.columnairline_QUALARACode = New Global.System.Data.DataColumn("airline_QUALARACode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_QUALARACode)
            Me.columnairline_Important = New Global.System.Data.DataColumn("airline_Important", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairline_Important)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnairline_UniId}, true))
            Me.columnairline_UniId.AutoIncrement = true
            Me.columnairline_UniId.AllowDBNull = false
            Me.columnairline_UniId.ReadOnly = true
            Me.columnairline_UniId.Unique = true
            Me.columnairline_SysActive.ReadOnly = true
        End Sub
        
        Public Function NewistAirlineRow() As istAirlineRow
            Return CType(Me.NewRow,istAirlineRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAirlineRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAirlineRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAirlineRowChangedEvent) Is Nothing) Then
                RaiseEvent istAirlineRowChanged(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAirlineRowChangingEvent) Is Nothing) Then
                RaiseEvent istAirlineRowChanging(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAirlineRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAirlineRowDeleted(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAirlineRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAirlineRowDeleting(Me, New istAirlineRowChangeEvent(CType(e.Row,istAirlineRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistAirlineRow(ByVal row As istAirlineRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAirlineRow
        Inherits Global.System.Data.DataRow
        
        Private tableistAirline As istAirlineDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAirline = CType(Me.Table,istAirlineDataTable)
        End Sub
        
        Public Property airline_UniId() As Integer
            Get
                Return CType(Me(Me.tableistAirline.airline_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistAirline.airline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property airline_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAirline.airline_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirline.airline_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property airline_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAirline.airline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirline.airline_NameColumn) = value
            End Set
        End Property
        
        Public Property airline_BSPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAirline.airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirline.airline_BSPCodeColumn) = value
            End Set
        End Property
        
        Public Property airline_QUALARACode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAirline.airline_QUALARACodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirline.airline_QUALARACodeColumn) = value
            End Set
        End Property
        
        Public Property airline_Important() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAirline.airline_ImportantColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirline.airline_ImportantColumn) = value
            End Set
        End Property
        
        Public Function Isairline_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_SysActiveColumn)
        End Function
        
        Public Sub Setairline_SysActiveNull()
            Me(Me.tableistAirline.airline_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_NameColumn)
        End Function
        
        Public Sub Setairline_NameNull()
            Me(Me.tableistAirline.airline_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_BSPCodeColumn)
        End Function
        
        Public Sub Setairline_BSPCodeNull()
            Me(Me.tableistAirline.airline_BSPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_QUALARACodeNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_QUALARACodeColumn)
        End Function
        
        Public Sub Setairline_QUALARACodeNull()
            Me(Me.tableistAirline.airline_QUALARACodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_ImportantNull() As Boolean
            Return Me.IsNull(Me.tableistAirline.airline_ImportantColumn)
        End Function
        
        Public Sub Setairline_ImportantNull()
            Me(Me.tableistAirline.airline_ImportantColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAirlineRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istAirlineRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istAirlineRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAirlineRow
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
