'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ReservationServiceDS
    Inherits Global.System.Data.DataSet
    
    Private tableistReservationDetail As istReservationDetailDataTable
    
    Private tableistRealizeService As istRealizeServiceDataTable
    
    Private tableistRoomType As istRoomTypeDataTable
    
    Private tableistUnitType As istUnitTypeDataTable
    
    Private tableistSupply As istSupplyDataTable
    
    Private tableistCurrency As istCurrencyDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationDetail() As istReservationDetailDataTable
        Get
            Return Me.tableistReservationDetail
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istRealizeService() As istRealizeServiceDataTable
        Get
            Return Me.tableistRealizeService
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istRoomType() As istRoomTypeDataTable
        Get
            Return Me.tableistRoomType
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUnitType() As istUnitTypeDataTable
        Get
            Return Me.tableistUnitType
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istSupply() As istSupplyDataTable
        Get
            Return Me.tableistSupply
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ReservationServiceDS = CType(MyBase.Clone,ReservationServiceDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistReservationDetail = CType(Me.Tables("istReservationDetail"),istReservationDetailDataTable)
        If (Not (Me.tableistReservationDetail) Is Nothing) Then
            Me.tableistReservationDetail.InitVars
        End If
        Me.tableistRealizeService = CType(Me.Tables("istRealizeService"),istRealizeServiceDataTable)
        If (Not (Me.tableistRealizeService) Is Nothing) Then
            Me.tableistRealizeService.InitVars
        End If
        Me.tableistRoomType = CType(Me.Tables("istRoomType"),istRoomTypeDataTable)
        If (Not (Me.tableistRoomType) Is Nothing) Then
            Me.tableistRoomType.InitVars
        End If
        Me.tableistUnitType = CType(Me.Tables("istUnitType"),istUnitTypeDataTable)
        If (Not (Me.tableistUnitType) Is Nothing) Then
            Me.tableistUnitType.InitVars
        End If
        Me.tableistSupply = CType(Me.Tables("istSupply"),istSupplyDataTable)
        If (Not (Me.tableistSupply) Is Nothing) Then
            Me.tableistSupply.InitVars
        End If
        Me.tableistCurrency = CType(Me.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ReservationServiceDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/ReservationServiceDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistReservationDetail = New istReservationDetailDataTable
        Me.Tables.Add(Me.tableistReservationDetail)
        Me.tableistRealizeService = New istRealizeServiceDataTable
        Me.Tables.Add(Me.tableistRealizeService)
        Me.tableistRoomType = New istRoomTypeDataTable
        Me.Tables.Add(Me.tableistRoomType)
        Me.tableistUnitType = New istUnitTypeDataTable
        Me.Tables.Add(Me.tableistUnitType)
        Me.tableistSupply = New istSupplyDataTable
        Me.Tables.Add(Me.tableistSupply)
        Me.tableistCurrency = New istCurrencyDataTable
        Me.Tables.Add(Me.tableistCurrency)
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
    Public Class istReservationDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnresdet_Name As Global.System.Data.DataColumn
        
        Private columnresdet_client_TechId As Global.System.Data.DataColumn
        
        Private columnresdet_PriceGross As Global.System.Data.DataColumn
        
        Private columnresdet_DateFrom As Global.System.Data.DataColumn
        
        Private columnresdet_DateTo As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istReservationDetail")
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
        
        Friend ReadOnly Property resdet_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Name
            End Get
        End Property
        
        Friend ReadOnly Property resdet_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceGross
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateTo
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationDetailRow
            Get
                Return CType(Me.Rows(index),istReservationDetailRow)
            End Get
        End Property
        
        Public Overloads Sub AddistReservationDetailRow(ByVal row As istReservationDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationDetailDataTable = CType(MyBase.Clone,istReservationDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationDetailDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnresdet_Name = MyBase.Columns("resdet_Name")
            Me.columnresdet_client_TechId = MyBase.Columns("resdet_client_TechId")
            Me.columnresdet_PriceGross = MyBase.Columns("resdet_PriceGross")
            Me.columnresdet_DateFrom = MyBase.Columns("resdet_DateFrom")
            Me.columnresdet_DateTo = MyBase.Columns("resdet_DateTo")
        End Sub
        
        Private Sub InitClass()
            Me.columnresdet_Name = New Global.System.Data.DataColumn("resdet_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Name)
            Me.columnresdet_client_TechId = New Global.System.Data.DataColumn("resdet_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_client_TechId)
            Me.columnresdet_PriceGross = New Global.System.Data.DataColumn("resdet_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceGross)
            Me.columnresdet_DateFrom = New Global.System.Data.DataColumn("resdet_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateFrom)
            Me.columnresdet_DateTo = New Global.System.Data.DataColumn("resdet_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateTo)
            ' The further values of a line that the editor takes from the line picked by its name; the query gives
            ' none of them, so they stand at their empty values.
            For Each Name As String In New String() {"resdet_realizeservice_TechId", "resdet_accom_UniId", "resdet_unittype_UniId", "resdet_Person", "resdet_Amount", "resdet_supply_UniId", "resdet_accomroomtype_UniId", "resdet_supplycurr_UniId"}
                MyBase.Columns.Add(Name, GetType(Integer)).DefaultValue = 0
            Next
            For Each Name As String In New String() {"resdet_Margin", "resdet_PriceVAT", "resdet_PriceSum", "resdet_DiscountPercent", "resdet_BrokeragePercent", "resdet_Discount", "resdet_Brokerage", "resdet_SupplyPrice"}
                MyBase.Columns.Add(Name, GetType(Decimal)).DefaultValue = 0D
            Next
            For Each Name As String In New String() {"resdet_BrokeragePercentBit", "resdet_DiscountPercentBit", "resdet_Invoiceable", "resdet_Insured"}
                MyBase.Columns.Add(Name, GetType(Boolean)).DefaultValue = False
            Next
            MyBase.Columns.Add("resdet_ForeignName", GetType(String)).DefaultValue = ""
        End Sub
        
        Public Function NewistReservationDetailRow() As istReservationDetailRow
            Return CType(Me.NewRow,istReservationDetailRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationDetailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationDetailRow)
        End Function
        
        Public Sub RemoveistReservationDetailRow(ByVal row As istReservationDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableistReservationDetail As istReservationDetailDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationDetail = CType(Me.Table,istReservationDetailDataTable)
        End Sub
        
        Public Property resdet_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_NameColumn) = value
            End Set
        End Property
        
        Public Property resdet_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PriceGrossColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DateToColumn) = value
            End Set
        End Property
        
        Public Function Isresdet_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_NameColumn)
        End Function
        
        Public Sub Setresdet_NameNull()
            Me(Me.tableistReservationDetail.resdet_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_client_TechIdColumn)
        End Function
        
        Public Sub Setresdet_client_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceGrossColumn)
        End Function
        
        Public Sub Setresdet_PriceGrossNull()
            Me(Me.tableistReservationDetail.resdet_PriceGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DateFromColumn)
        End Function
        
        Public Sub Setresdet_DateFromNull()
            Me(Me.tableistReservationDetail.resdet_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DateToColumn)
        End Function
        
        Public Sub Setresdet_DateToNull()
            Me(Me.tableistReservationDetail.resdet_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRealizeServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnrealserv_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_Name As Global.System.Data.DataColumn
        
        Private columnrealserv_Margin As Global.System.Data.DataColumn
        
        Private columnpretence_Package As Global.System.Data.DataColumn
        
        Private columnvat_Multiply As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istRealizeService")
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
        
        Friend ReadOnly Property realserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property realserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Name
            End Get
        End Property
        
        Friend ReadOnly Property realserv_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Margin
            End Get
        End Property
        
        Friend ReadOnly Property pretence_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Package
            End Get
        End Property
        
        Friend ReadOnly Property vat_MultiplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Multiply
            End Get
        End Property
        
        Friend ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istRealizeServiceRow
            Get
                Return CType(Me.Rows(index),istRealizeServiceRow)
            End Get
        End Property
        
        Public Overloads Sub AddistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRealizeServiceDataTable = CType(MyBase.Clone,istRealizeServiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRealizeServiceDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnrealserv_TechId = MyBase.Columns("realserv_TechId")
            Me.columnrealserv_Name = MyBase.Columns("realserv_Name")
            Me.columnrealserv_Margin = MyBase.Columns("realserv_Margin")
            Me.columnpretence_Package = MyBase.Columns("pretence_Package")
            Me.columnvat_Multiply = MyBase.Columns("vat_Multiply")
            Me.columnFullName = MyBase.Columns("FullName")
        End Sub
        
        Private Sub InitClass()
            Me.columnrealserv_TechId = New Global.System.Data.DataColumn("realserv_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_TechId)
            Me.columnrealserv_Name = New Global.System.Data.DataColumn("realserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Name)
            Me.columnrealserv_Margin = New Global.System.Data.DataColumn("realserv_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Margin)
            Me.columnpretence_Package = New Global.System.Data.DataColumn("pretence_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Package)
            Me.columnvat_Multiply = New Global.System.Data.DataColumn("vat_Multiply", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Multiply)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
        End Sub
        
        Public Function NewistRealizeServiceRow() As istRealizeServiceRow
            Return CType(Me.NewRow,istRealizeServiceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRealizeServiceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRealizeServiceRow)
        End Function
        
        Public Sub RemoveistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRealizeServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableistRealizeService As istRealizeServiceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRealizeService = CType(Me.Table,istRealizeServiceDataTable)
        End Sub
        
        Public Property realserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.realserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.realserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.realserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.realserv_NameColumn) = value
            End Set
        End Property
        
        Public Property realserv_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.realserv_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.realserv_MarginColumn) = value
            End Set
        End Property
        
        Public Property pretence_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.pretence_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.pretence_PackageColumn) = value
            End Set
        End Property
        
        Public Property vat_Multiply() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.vat_MultiplyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.vat_MultiplyColumn) = value
            End Set
        End Property
        
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.FullNameColumn) = value
            End Set
        End Property
        
        Public Function Isrealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_TechIdColumn)
        End Function
        
        Public Sub Setrealserv_TechIdNull()
            Me(Me.tableistRealizeService.realserv_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_NameColumn)
        End Function
        
        Public Sub Setrealserv_NameNull()
            Me(Me.tableistRealizeService.realserv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_MarginColumn)
        End Function
        
        Public Sub Setrealserv_MarginNull()
            Me(Me.tableistRealizeService.realserv_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_PackageNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.pretence_PackageColumn)
        End Function
        
        Public Sub Setpretence_PackageNull()
            Me(Me.tableistRealizeService.pretence_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvat_MultiplyNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.vat_MultiplyColumn)
        End Function
        
        Public Sub Setvat_MultiplyNull()
            Me(Me.tableistRealizeService.vat_MultiplyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.FullNameColumn)
        End Function
        
        Public Sub SetFullNameNull()
            Me(Me.tableistRealizeService.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRoomTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnaccomroomtype_UniId As Global.System.Data.DataColumn
        
        Private columnroomtype_Name As Global.System.Data.DataColumn
        
        Private columnroomtype_Code As Global.System.Data.DataColumn
        
        Private columnaccomroomtype_accom_UniId As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istRoomType")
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
        
        Friend ReadOnly Property accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Code
            End Get
        End Property
        
        Friend ReadOnly Property accomroomtype_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_accom_UniId
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istRoomTypeRow
            Get
                Return CType(Me.Rows(index),istRoomTypeRow)
            End Get
        End Property
        
        Public Overloads Sub AddistRoomTypeRow(ByVal row As istRoomTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRoomTypeDataTable = CType(MyBase.Clone,istRoomTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRoomTypeDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnaccomroomtype_UniId = MyBase.Columns("accomroomtype_UniId")
            Me.columnroomtype_Name = MyBase.Columns("roomtype_Name")
            Me.columnroomtype_Code = MyBase.Columns("roomtype_Code")
            Me.columnaccomroomtype_accom_UniId = MyBase.Columns("accomroomtype_accom_UniId")
        End Sub
        
        Private Sub InitClass()
            Me.columnaccomroomtype_UniId = New Global.System.Data.DataColumn("accomroomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_UniId)
            Me.columnroomtype_Name = New Global.System.Data.DataColumn("roomtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Name)
            Me.columnroomtype_Code = New Global.System.Data.DataColumn("roomtype_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Code)
            Me.columnaccomroomtype_accom_UniId = New Global.System.Data.DataColumn("accomroomtype_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_accom_UniId)
        End Sub
        
        Public Function NewistRoomTypeRow() As istRoomTypeRow
            Return CType(Me.NewRow,istRoomTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRoomTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRoomTypeRow)
        End Function
        
        Public Sub RemoveistRoomTypeRow(ByVal row As istRoomTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRoomTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistRoomType As istRoomTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRoomType = CType(Me.Table,istRoomTypeDataTable)
        End Sub
        
        Public Property accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRoomType.accomroomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRoomType.accomroomtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property roomtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRoomType.roomtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRoomType.roomtype_NameColumn) = value
            End Set
        End Property
        
        Public Property roomtype_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRoomType.roomtype_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRoomType.roomtype_CodeColumn) = value
            End Set
        End Property
        
        Public Property accomroomtype_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRoomType.accomroomtype_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRoomType.accomroomtype_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Function Isaccomroomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRoomType.accomroomtype_UniIdColumn)
        End Function
        
        Public Sub Setaccomroomtype_UniIdNull()
            Me(Me.tableistRoomType.accomroomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistRoomType.roomtype_NameColumn)
        End Function
        
        Public Sub Setroomtype_NameNull()
            Me(Me.tableistRoomType.roomtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistRoomType.roomtype_CodeColumn)
        End Function
        
        Public Sub Setroomtype_CodeNull()
            Me(Me.tableistRoomType.roomtype_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRoomType.accomroomtype_accom_UniIdColumn)
        End Function
        
        Public Sub Setaccomroomtype_accom_UniIdNull()
            Me(Me.tableistRoomType.accomroomtype_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUnitTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnunittype_UniId As Global.System.Data.DataColumn
        
        Private columnunittype_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istUnitType")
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
        
        Friend ReadOnly Property unittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property unittype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istUnitTypeRow
            Get
                Return CType(Me.Rows(index),istUnitTypeRow)
            End Get
        End Property
        
        Public Overloads Sub AddistUnitTypeRow(ByVal row As istUnitTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUnitTypeDataTable = CType(MyBase.Clone,istUnitTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUnitTypeDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnunittype_UniId = MyBase.Columns("unittype_UniId")
            Me.columnunittype_Name = MyBase.Columns("unittype_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columnunittype_UniId = New Global.System.Data.DataColumn("unittype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunittype_UniId)
            Me.columnunittype_Name = New Global.System.Data.DataColumn("unittype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunittype_Name)
        End Sub
        
        Public Function NewistUnitTypeRow() As istUnitTypeRow
            Return CType(Me.NewRow,istUnitTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUnitTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUnitTypeRow)
        End Function
        
        Public Sub RemoveistUnitTypeRow(ByVal row As istUnitTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUnitTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistUnitType As istUnitTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUnitType = CType(Me.Table,istUnitTypeDataTable)
        End Sub
        
        Public Property unittype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUnitType.unittype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUnitType.unittype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property unittype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUnitType.unittype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUnitType.unittype_NameColumn) = value
            End Set
        End Property
        
        Public Function Isunittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUnitType.unittype_UniIdColumn)
        End Function
        
        Public Sub Setunittype_UniIdNull()
            Me(Me.tableistUnitType.unittype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isunittype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUnitType.unittype_NameColumn)
        End Function
        
        Public Sub Setunittype_NameNull()
            Me(Me.tableistUnitType.unittype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSupplyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnsupply_UniId As Global.System.Data.DataColumn
        
        Private columnsupply_NameHun As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istSupply")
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
        
        Friend ReadOnly Property supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supply_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameHun
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istSupplyRow
            Get
                Return CType(Me.Rows(index),istSupplyRow)
            End Get
        End Property
        
        Public Overloads Sub AddistSupplyRow(ByVal row As istSupplyRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istSupplyDataTable = CType(MyBase.Clone,istSupplyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istSupplyDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnsupply_UniId = MyBase.Columns("supply_UniId")
            Me.columnsupply_NameHun = MyBase.Columns("supply_NameHun")
        End Sub
        
        Private Sub InitClass()
            Me.columnsupply_UniId = New Global.System.Data.DataColumn("supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_UniId)
            Me.columnsupply_NameHun = New Global.System.Data.DataColumn("supply_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameHun)
        End Sub
        
        Public Function NewistSupplyRow() As istSupplyRow
            Return CType(Me.NewRow,istSupplyRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istSupplyRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istSupplyRow)
        End Function
        
        Public Sub RemoveistSupplyRow(ByVal row As istSupplyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSupplyRow
        Inherits Global.System.Data.DataRow
        
        Private tableistSupply As istSupplyDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistSupply = CType(Me.Table,istSupplyDataTable)
        End Sub
        
        Public Property supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupply.supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupply.supply_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supply_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupply.supply_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupply.supply_NameHunColumn) = value
            End Set
        End Property
        
        Public Function Issupply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupply.supply_UniIdColumn)
        End Function
        
        Public Sub Setsupply_UniIdNull()
            Me(Me.tableistSupply.supply_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistSupply.supply_NameHunColumn)
        End Function
        
        Public Sub Setsupply_NameHunNull()
            Me(Me.tableistSupply.supply_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istCurrency")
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
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property
        
        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub
        
        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function
        
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCurrency As istCurrencyDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub
        
        Public Property curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCurrency.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCurrency.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCurrency.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCurrency.curr_NameColumn) = value
            End Set
        End Property
        
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_UniIdColumn)
        End Function
        
        Public Sub Setcurr_UniIdNull()
            Me(Me.tableistCurrency.curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
