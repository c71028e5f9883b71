'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class FacultativeProgramDS
    Inherits Global.System.Data.DataSet
    
    Private tableistService As istServiceDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istService() As istServiceDataTable
        Get
            Return Me.tableistService
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As FacultativeProgramDS = CType(MyBase.Clone,FacultativeProgramDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistService = CType(Me.Tables("istService"),istServiceDataTable)
        If (Not (Me.tableistService) Is Nothing) Then
            Me.tableistService.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "FacultativeProgramDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/FacultativeProgramDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistService = New istServiceDataTable
        Me.Tables.Add(Me.tableistService)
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
    Public Class istServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnprogserv_UniId As Global.System.Data.DataColumn
        
        Private columnprogserv_Name As Global.System.Data.DataColumn
        
        Private columnprogserv_Amount As Global.System.Data.DataColumn
        
        Private columnunittype_UniId As Global.System.Data.DataColumn
        
        Private columnservprice_PriceGross As Global.System.Data.DataColumn
        
        Private columnservprice_PriceVAT As Global.System.Data.DataColumn
        
        Private columnservprice_Margin As Global.System.Data.DataColumn
        
        Private columnservprice_Brokerage As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istService")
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
        
        Friend ReadOnly Property progserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property progserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Name
            End Get
        End Property
        
        Friend ReadOnly Property progserv_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Amount
            End Get
        End Property
        
        Friend ReadOnly Property unittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property servprice_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PriceGross
            End Get
        End Property
        
        Friend ReadOnly Property servprice_PriceVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PriceVAT
            End Get
        End Property
        
        Friend ReadOnly Property servprice_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Margin
            End Get
        End Property
        
        Friend ReadOnly Property servprice_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Brokerage
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istServiceRow
            Get
                Return CType(Me.Rows(index),istServiceRow)
            End Get
        End Property
        
        Public Overloads Sub AddistServiceRow(ByVal row As istServiceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istServiceDataTable = CType(MyBase.Clone,istServiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istServiceDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnprogserv_UniId = MyBase.Columns("progserv_UniId")
            Me.columnprogserv_Name = MyBase.Columns("progserv_Name")
            Me.columnprogserv_Amount = MyBase.Columns("progserv_Amount")
            Me.columnunittype_UniId = MyBase.Columns("unittype_UniId")
            Me.columnservprice_PriceGross = MyBase.Columns("servprice_PriceGross")
            Me.columnservprice_PriceVAT = MyBase.Columns("servprice_PriceVAT")
            Me.columnservprice_Margin = MyBase.Columns("servprice_Margin")
            Me.columnservprice_Brokerage = MyBase.Columns("servprice_Brokerage")
        End Sub
        
        Private Sub InitClass()
            Me.columnprogserv_UniId = New Global.System.Data.DataColumn("progserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_UniId)
            Me.columnprogserv_Name = New Global.System.Data.DataColumn("progserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Name)
            Me.columnprogserv_Amount = New Global.System.Data.DataColumn("progserv_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Amount)
            Me.columnunittype_UniId = New Global.System.Data.DataColumn("unittype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunittype_UniId)
            Me.columnservprice_PriceGross = New Global.System.Data.DataColumn("servprice_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_PriceGross)
            Me.columnservprice_PriceVAT = New Global.System.Data.DataColumn("servprice_PriceVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_PriceVAT)
            Me.columnservprice_Margin = New Global.System.Data.DataColumn("servprice_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Margin)
            Me.columnservprice_Brokerage = New Global.System.Data.DataColumn("servprice_Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Brokerage)
        End Sub
        
        Public Function NewistServiceRow() As istServiceRow
            Return CType(Me.NewRow,istServiceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istServiceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istServiceRow)
        End Function
        
        Public Sub RemoveistServiceRow(ByVal row As istServiceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableistService As istServiceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistService = CType(Me.Table,istServiceDataTable)
        End Sub
        
        Public Property progserv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistService.progserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.progserv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property progserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistService.progserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.progserv_NameColumn) = value
            End Set
        End Property
        
        Public Property progserv_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistService.progserv_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.progserv_AmountColumn) = value
            End Set
        End Property
        
        Public Property unittype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistService.unittype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.unittype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property servprice_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_PriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_PriceGrossColumn) = value
            End Set
        End Property
        
        Public Property servprice_PriceVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_PriceVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_PriceVATColumn) = value
            End Set
        End Property
        
        Public Property servprice_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_MarginColumn) = value
            End Set
        End Property
        
        Public Property servprice_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_BrokerageColumn) = value
            End Set
        End Property
        
        Public Function Isprogserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistService.progserv_UniIdColumn)
        End Function
        
        Public Sub Setprogserv_UniIdNull()
            Me(Me.tableistService.progserv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableistService.progserv_NameColumn)
        End Function
        
        Public Sub Setprogserv_NameNull()
            Me(Me.tableistService.progserv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistService.progserv_AmountColumn)
        End Function
        
        Public Sub Setprogserv_AmountNull()
            Me(Me.tableistService.progserv_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isunittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistService.unittype_UniIdColumn)
        End Function
        
        Public Sub Setunittype_UniIdNull()
            Me(Me.tableistService.unittype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_PriceGrossColumn)
        End Function
        
        Public Sub Setservprice_PriceGrossNull()
            Me(Me.tableistService.servprice_PriceGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_PriceVATNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_PriceVATColumn)
        End Function
        
        Public Sub Setservprice_PriceVATNull()
            Me(Me.tableistService.servprice_PriceVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_MarginColumn)
        End Function
        
        Public Sub Setservprice_MarginNull()
            Me(Me.tableistService.servprice_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_BrokerageColumn)
        End Function
        
        Public Sub Setservprice_BrokerageNull()
            Me(Me.tableistService.servprice_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
