Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class RealizeServiceDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the istRealizeService table. The typed property returns this field
    ''' directly, without looking in Tables, so InitVars must refresh it whenever the Tables
    ''' collection is rebuilt, as Clone does.
    ''' </summary>
    Private tableistRealizeService As istRealizeServiceDataTable
    ''' <summary>
    ''' Cached istPretence table. InitClass fills it and InitVars rebinds it by the name
    ''' "istPretence".
    ''' </summary>
    Private tableistPretence As istPretenceDataTable
    ''' <summary>
    ''' Cached istVAT table. InitClass fills it and InitVars rebinds it by the name "istVAT".
    ''' </summary>
    Private tableistVAT As istVATDataTable

    ''' <summary>
    ''' The order of steps matters. InitClass creates and registers all three tables between
    ''' BeginInit and EndInit, so the DataSet finishes its initialization only once the whole schema
    ''' exists. As a result, the typed table properties are never Nothing after New returns.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' With Content visibility, the designer serializes the table's contents instead of assigning
    ''' the read-only property. The getter returns the cached field, so it shows whatever InitClass
    ''' or InitVars last stored.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istRealizeService() As istRealizeServiceDataTable
        Get
            Return Me.tableistRealizeService
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached istPretence table. Like the other table properties, it depends on
    ''' InitVars to stay in step with the Tables collection after cloning.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPretence() As istPretenceDataTable
        Get
            Return Me.tableistPretence
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached istVAT field rather than searching Tables by name on each call.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istVAT() As istVATDataTable
        Get
            Return Me.tableistVAT
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema (tables, columns and constraints) but no rows. InitVars
    ''' then rebinds the clone's cached table fields, and through them each table's column fields.
    ''' This makes the typed properties of the clone return the objects its own Tables collection
    ''' holds. For example, cloned.istVAT.vat_NameColumn then belongs to cloned.istVAT.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As RealizeServiceDS = CType(MyBase.Clone,RealizeServiceDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds each table field by its table name, then asks that table to rebind its column
    ''' fields. The string indexer of DataTableCollection returns Nothing for an unknown name, so a
    ''' missing table leaves its field Nothing. The If guards then skip the InitVars call that would
    ''' otherwise be made on Nothing. A table renamed in its constructor must also be renamed here.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistRealizeService = CType(MyBase.Tables("istRealizeService"),istRealizeServiceDataTable)
        ' CType on a Nothing lookup gives Nothing, so this test is what keeps an absent table from
        ' being touched.
        If (Not (Me.tableistRealizeService) Is Nothing) Then
            Me.tableistRealizeService.InitVars
        End If
        ' Same name-based rebinding as above. The string must equal the TableName set in the
        ' istPretence constructor.
        Me.tableistPretence = CType(MyBase.Tables("istPretence"),istPretenceDataTable)
        If (Not (Me.tableistPretence) Is Nothing) Then
            Me.tableistPretence.InitVars
        End If
        ' The string must equal the TableName set in the istVAT constructor, or the field stays
        ' Nothing.
        Me.tableistVAT = CType(MyBase.Tables("istVAT"),istVATDataTable)
        If (Not (Me.tableistVAT) Is Nothing) Then
            Me.tableistVAT.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet-wide options before any table is added. The order in which the tables are
    ''' added fixes their positions in Tables: Tables(0) is istRealizeService, Tables(1) is
    ''' istPretence and Tables(2) is istVAT.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "RealizeServiceDS"
        Me.Prefix = ""
        ' WriteXml writes this namespace on the DataSet's XML, and ReadXml matches incoming
        ' elements against it. Changing it changes the XML shape the DataSet produces and accepts.
        Me.Namespace = "http://www.tempuri.org/RealizeServiceDS.xsd"
        ' The hu-HU culture controls culture-sensitive work in the tables regardless of the
        ' thread's current culture. This covers string comparison in Select filters, sorting and
        ' expression evaluation.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With enforcement on, the unique key on realserv_UniId is checked each time a row is
        ' added or changed. A second row that repeats an existing realserv_UniId makes Rows.Add
        ' throw ConstraintException.
        Me.EnforceConstraints = true
        ' Each table's constructor runs that table's own InitClass first. Every table therefore
        ' joins Tables with its columns and constraints already in place.
        Me.tableistRealizeService = New istRealizeServiceDataTable
        MyBase.Tables.Add(Me.tableistRealizeService)
        Me.tableistPretence = New istPretenceDataTable
        MyBase.Tables.Add(Me.tableistPretence)
        Me.tableistVAT = New istVATDataTable
        MyBase.Tables.Add(Me.tableistVAT)
    End Sub

    Partial Public Class istRealizeServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Each column field is created in InitClass and re-read by name in InitVars. Every typed
        ''' row property indexes through one of these fields, so they must stay bound to this
        ''' table's own columns.
        ''' </summary>
        Private columnFullName As Global.System.Data.DataColumn
        ''' <summary>
        ''' Primary-key column. InitClass makes it auto-incrementing, non-null and unique.
        ''' </summary>
        Private columnrealserv_UniId As Global.System.Data.DataColumn
        Private columnrealserv_TechId As Global.System.Data.DataColumn
        Private columnrealserv_SysActive As Global.System.Data.DataColumn
        Private columnrealserv_pretence_TechId As Global.System.Data.DataColumn
        Private columnrealserv_vat_TechId As Global.System.Data.DataColumn
        Private columnrealserv_Name As Global.System.Data.DataColumn
        Private columnrealserv_Code As Global.System.Data.DataColumn
        Private columnrealserv_Sign As Global.System.Data.DataColumn
        Private columnrealserv_Active As Global.System.Data.DataColumn
        Private columnrealserv_CenterView As Global.System.Data.DataColumn
        Private columnrealserv_Margin As Global.System.Data.DataColumn
        Private columnrealserv_Protected As Global.System.Data.DataColumn
        Private columnrealserv_Service As Global.System.Data.DataColumn
        Private columnrealserv_Interior As Global.System.Data.DataColumn
        Private columnrealserv_EU As Global.System.Data.DataColumn
        Private columnrealserv_NonEU As Global.System.Data.DataColumn
        Private columnrealserv_FlightTicket As Global.System.Data.DataColumn
        Private columnrealserv_Tax As Global.System.Data.DataColumn
        Private columnrealserv_InvoiceString As Global.System.Data.DataColumn
        Private columnrealserv_Comment As Global.System.Data.DataColumn
        Private columnrealserv_realservtype_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Date-typed column. Its row property throws StrongTypingException while the value is
        ''' DBNull.
        ''' </summary>
        Private columnvatchange_Date As Global.System.Data.DataColumn
        Private columnvatchange_vat_TechId_To As Global.System.Data.DataColumn
        ''' <summary>
        ''' UnitNetPrice, UnitGrossPrice and Quantity are Decimal columns with defaults of 0, 0 and
        ''' 1. Unlike the other columns, they get no value from either AddistRealizeServiceRow
        ''' overload.
        ''' </summary>
        Private columnUnitNetPrice As Global.System.Data.DataColumn
        Private columnUnitGrossPrice As Global.System.Data.DataColumn
        Private columnQuantity As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass so the table already carries the name
        ''' "istRealizeService" when the DataSet's InitVars looks it up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istRealizeService"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Each column property returns the cached DataColumn. The typed row properties index
        ''' through these properties, which avoids a name lookup on each access. The same objects
        ''' can be used in Select expressions or for binding.
        ''' </summary>
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property

        ''' <summary>
        ''' This is the primary-key column that Rows.Find searches in FindByrealserv_UniId.
        ''' </summary>
        Public ReadOnly Property realserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_UniId
            End Get
        End Property

        Public ReadOnly Property realserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_SysActive
            End Get
        End Property

        Public ReadOnly Property realserv_pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_pretence_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_vat_TechId
            End Get
        End Property

        Public ReadOnly Property realserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Name
            End Get
        End Property

        Public ReadOnly Property realserv_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Code
            End Get
        End Property

        Public ReadOnly Property realserv_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Sign
            End Get
        End Property

        Public ReadOnly Property realserv_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Active
            End Get
        End Property

        Public ReadOnly Property realserv_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_CenterView
            End Get
        End Property

        Public ReadOnly Property realserv_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Margin
            End Get
        End Property

        Public ReadOnly Property realserv_ProtectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Protected
            End Get
        End Property

        Public ReadOnly Property realserv_ServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Service
            End Get
        End Property

        Public ReadOnly Property realserv_InteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Interior
            End Get
        End Property

        Public ReadOnly Property realserv_EUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_EU
            End Get
        End Property

        Public ReadOnly Property realserv_NonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_NonEU
            End Get
        End Property

        Public ReadOnly Property realserv_FlightTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_FlightTicket
            End Get
        End Property

        Public ReadOnly Property realserv_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Tax
            End Get
        End Property

        Public ReadOnly Property realserv_InvoiceStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_InvoiceString
            End Get
        End Property

        Public ReadOnly Property realserv_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Comment
            End Get
        End Property

        Public ReadOnly Property realserv_realservtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_realservtype_UniId
            End Get
        End Property

        Public ReadOnly Property vatchange_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvatchange_Date
            End Get
        End Property

        Public ReadOnly Property vatchange_vat_TechId_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvatchange_vat_TechId_To
            End Get
        End Property

        ''' <summary>
        ''' Gives the same number as Rows.Count. Browsable(false) keeps it out of property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The default property lets callers write table(i) and get a typed row. The index must lie
        ''' in 0 to Count - 1. For a table of 3 rows, table(2) is the last row and table(3) throws
        ''' IndexOutOfRangeException from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istRealizeServiceRow
            Get
                Return CType(Me.Rows(index),istRealizeServiceRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row made by NewistRealizeServiceRow. A row that belongs to another table, or is
        ''' already in this one, makes Rows.Add throw ArgumentException. The unique check on
        ''' realserv_UniId also runs here.
        ''' </summary>
        Public Overloads Sub AddistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call, then returns it so the caller can read its
        ''' generated realserv_UniId. Values are placed by position through ItemArray. The array
        ''' holds 24 entries for the table's 27 columns, and ItemArray overwrites only as many
        ''' columns as it receives. So UnitNetPrice, UnitGrossPrice and Quantity keep their defaults
        ''' of 0, 0 and 1.
        ''' </summary>
        Public Overloads Function AddistRealizeServiceRow(ByVal FullName As String, ByVal realserv_TechId As Integer, ByVal realserv_SysActive As Boolean, ByVal realserv_pretence_TechId As Integer, ByVal realserv_vat_TechId As Integer, ByVal realserv_Name As String, ByVal realserv_Code As String, ByVal realserv_Sign As String, ByVal realserv_Active As Boolean, ByVal realserv_CenterView As Boolean, ByVal realserv_Margin As Boolean, ByVal realserv_Protected As Boolean, ByVal realserv_Service As Boolean, ByVal realserv_Interior As Boolean, ByVal realserv_EU As Boolean, ByVal realserv_NonEU As Boolean, ByVal realserv_FlightTicket As Boolean, ByVal realserv_Tax As Boolean, ByVal realserv_InvoiceString As Boolean, ByVal realserv_Comment As String, ByVal realserv_realservtype_UniId As Integer, ByVal vatchange_Date As Date, ByVal vatchange_vat_TechId_To As Integer) As istRealizeServiceRow
            ' NewRow fills column defaults and draws the next AutoIncrement key before any value
            ' below is applied.
            Dim rowistRealizeServiceRow As istRealizeServiceRow = CType(Me.NewRow,istRealizeServiceRow)
            ' Position k maps to the k-th column added in InitClass: 0 is FullName, 1 is
            ' realserv_UniId, 2 is realserv_TechId, and so on to 23, vatchange_vat_TechId_To. The
            ' Nothing at position 1 leaves the AutoIncrement key in place. Reordering columns in
            ' InitClass without reordering this array shifts every value, and a value of the wrong
            ' type makes the assignment throw.
            Dim columnValuesArray() As Object = New Object() {FullName, Nothing, realserv_TechId, realserv_SysActive, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Code, realserv_Sign, realserv_Active, realserv_CenterView, realserv_Margin, realserv_Protected, realserv_Service, realserv_Interior, realserv_EU, realserv_NonEU, realserv_FlightTicket, realserv_Tax, realserv_InvoiceString, realserv_Comment, realserv_realservtype_UniId, vatchange_Date, vatchange_vat_TechId_To}
            rowistRealizeServiceRow.ItemArray = columnValuesArray
            ' Rows.Add runs the unique-key check. If it throws ConstraintException, the row is not
            ' added to the table.
            Me.Rows.Add(rowistRealizeServiceRow)
            Return rowistRealizeServiceRow
        End Function

        ''' <summary>
        ''' Searches by the primary key that the UniqueConstraint in InitClass declares, and returns
        ''' Nothing when no row has that key. For example, after two rows are added with keys -1 and
        ''' -2, FindByrealserv_UniId(-2) returns the second row and FindByrealserv_UniId(5) returns
        ''' Nothing.
        ''' </summary>
        Public Function FindByrealserv_UniId(ByVal realserv_UniId As Integer) As istRealizeServiceRow
            Return CType(Me.Rows.Find(New Object() {realserv_UniId}),istRealizeServiceRow)
        End Function

        ''' <summary>
        ''' Enumerates the underlying DataRow objects in Rows order. A For Each whose loop variable
        ''' is typed istRealizeServiceRow works because NewRowFromBuilder creates every row with
        ''' that type. Adding or removing rows while enumerating throws InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then calls InitVars. The clone's column fields, which
        ''' the typed row properties depend on, then point at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRealizeServiceDataTable = CType(MyBase.Clone,istRealizeServiceDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' DataTable.Clone and Copy call this to create the new instance. That gives them this
        ''' typed subclass rather than a plain DataTable, which the CType in Clone relies on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRealizeServiceDataTable
        End Function

        ''' <summary>
        ''' Re-reads each column by the name it was given in InitClass. DataColumnCollection returns
        ''' Nothing for an unknown name, so a renamed column leaves its field Nothing, and the
        ''' matching typed accessors then fail when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnrealserv_UniId = MyBase.Columns("realserv_UniId")
            Me.columnrealserv_TechId = MyBase.Columns("realserv_TechId")
            Me.columnrealserv_SysActive = MyBase.Columns("realserv_SysActive")
            Me.columnrealserv_pretence_TechId = MyBase.Columns("realserv_pretence_TechId")
            Me.columnrealserv_vat_TechId = MyBase.Columns("realserv_vat_TechId")
            Me.columnrealserv_Name = MyBase.Columns("realserv_Name")
            Me.columnrealserv_Code = MyBase.Columns("realserv_Code")
            Me.columnrealserv_Sign = MyBase.Columns("realserv_Sign")
            Me.columnrealserv_Active = MyBase.Columns("realserv_Active")
            Me.columnrealserv_CenterView = MyBase.Columns("realserv_CenterView")
            Me.columnrealserv_Margin = MyBase.Columns("realserv_Margin")
            Me.columnrealserv_Protected = MyBase.Columns("realserv_Protected")
            Me.columnrealserv_Service = MyBase.Columns("realserv_Service")
            Me.columnrealserv_Interior = MyBase.Columns("realserv_Interior")
            Me.columnrealserv_EU = MyBase.Columns("realserv_EU")
            Me.columnrealserv_NonEU = MyBase.Columns("realserv_NonEU")
            Me.columnrealserv_FlightTicket = MyBase.Columns("realserv_FlightTicket")
            Me.columnrealserv_Tax = MyBase.Columns("realserv_Tax")
            Me.columnrealserv_InvoiceString = MyBase.Columns("realserv_InvoiceString")
            Me.columnrealserv_Comment = MyBase.Columns("realserv_Comment")
            Me.columnrealserv_realservtype_UniId = MyBase.Columns("realserv_realservtype_UniId")
            Me.columnvatchange_Date = MyBase.Columns("vatchange_Date")
            Me.columnvatchange_vat_TechId_To = MyBase.Columns("vatchange_vat_TechId_To")
            ' The three Decimal columns are rebound like the others; their default values travel
            ' with the copied DataColumn objects.
            Me.columnUnitNetPrice = MyBase.Columns("UnitNetPrice")
            Me.columnUnitGrossPrice = MyBase.Columns("UnitGrossPrice")
            Me.columnQuantity = MyBase.Columns("Quantity")
        End Sub

        ''' <summary>
        ''' Columns are added in a fixed order, and that order defines the ItemArray positions the
        ''' long AddistRealizeServiceRow overload writes to. MappingType.Element makes WriteXml
        ''' write each column as a child element of the row element. The Nothing argument means no
        ''' expression, so every column holds stored values.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnrealserv_UniId = New Global.System.Data.DataColumn("realserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_UniId)
            Me.columnrealserv_TechId = New Global.System.Data.DataColumn("realserv_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_TechId)
            Me.columnrealserv_SysActive = New Global.System.Data.DataColumn("realserv_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_SysActive)
            Me.columnrealserv_pretence_TechId = New Global.System.Data.DataColumn("realserv_pretence_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_pretence_TechId)
            Me.columnrealserv_vat_TechId = New Global.System.Data.DataColumn("realserv_vat_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_vat_TechId)
            Me.columnrealserv_Name = New Global.System.Data.DataColumn("realserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Name)
            Me.columnrealserv_Code = New Global.System.Data.DataColumn("realserv_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Code)
            Me.columnrealserv_Sign = New Global.System.Data.DataColumn("realserv_Sign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Sign)
            Me.columnrealserv_Active = New Global.System.Data.DataColumn("realserv_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Active)
            Me.columnrealserv_CenterView = New Global.System.Data.DataColumn("realserv_CenterView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_CenterView)
            Me.columnrealserv_Margin = New Global.System.Data.DataColumn("realserv_Margin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Margin)
            Me.columnrealserv_Protected = New Global.System.Data.DataColumn("realserv_Protected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Protected)
            Me.columnrealserv_Service = New Global.System.Data.DataColumn("realserv_Service", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Service)
            Me.columnrealserv_Interior = New Global.System.Data.DataColumn("realserv_Interior", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Interior)
            Me.columnrealserv_EU = New Global.System.Data.DataColumn("realserv_EU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_EU)
            Me.columnrealserv_NonEU = New Global.System.Data.DataColumn("realserv_NonEU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_NonEU)
            Me.columnrealserv_FlightTicket = New Global.System.Data.DataColumn("realserv_FlightTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_FlightTicket)
            Me.columnrealserv_Tax = New Global.System.Data.DataColumn("realserv_Tax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Tax)
            ' realserv_InvoiceString is typed Boolean here, and both its row property and the long
            ' Add overload treat it as Boolean.
            Me.columnrealserv_InvoiceString = New Global.System.Data.DataColumn("realserv_InvoiceString", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_InvoiceString)
            Me.columnrealserv_Comment = New Global.System.Data.DataColumn("realserv_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Comment)
            Me.columnrealserv_realservtype_UniId = New Global.System.Data.DataColumn("realserv_realservtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_realservtype_UniId)
            Me.columnvatchange_Date = New Global.System.Data.DataColumn("vatchange_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvatchange_Date)
            Me.columnvatchange_vat_TechId_To = New Global.System.Data.DataColumn("vatchange_vat_TechId_To", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvatchange_vat_TechId_To)
            ' DefaultValue is applied when NewRow creates a record. A row added without setting
            ' the prices therefore holds 0 here instead of DBNull, and its getter does not throw.
            Me.columnUnitNetPrice = New Global.System.Data.DataColumn("UnitNetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitNetPrice)
            Me.columnUnitNetPrice.DefaultValue = CType(0, Decimal)
            Me.columnUnitGrossPrice = New Global.System.Data.DataColumn("UnitGrossPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitGrossPrice)
            Me.columnUnitGrossPrice.DefaultValue = CType(0, Decimal)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            ' Quantity starts at 1. For example, a row added through the long
            ' AddistRealizeServiceRow overload has Quantity 1, UnitNetPrice 0 and UnitGrossPrice 0
            ' until the caller changes them.
            Me.columnQuantity.DefaultValue = CType(1, Decimal)
            ' The True argument makes this constraint the table's primary key, which Rows.Find in
            ' FindByrealserv_UniId requires. With EnforceConstraints on, duplicate keys are
            ' rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnrealserv_UniId}, true))
            ' AutoIncrement assigns realserv_UniId as rows are created. Seed -1 with step -1
            ' produces -1, -2, -3 and so on. Keys assigned locally are therefore always negative
            ' and cannot equal any positive key stored in the column.
            Me.columnrealserv_UniId.AutoIncrement = true
            Me.columnrealserv_UniId.AutoIncrementSeed = -1
            Me.columnrealserv_UniId.AutoIncrementStep = -1
            ' Assigning DBNull to realserv_UniId throws NoNullAllowedException. This is why its
            ' row property needs no DBNull handling and the row has no IsNull or SetNull pair for
            ' it.
            Me.columnrealserv_UniId.AllowDBNull = false
            Me.columnrealserv_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that already holds the column defaults and the next
        ''' AutoIncrement key. The row is not part of Rows until it is passed to
        ''' AddistRealizeServiceRow(row).
        ''' </summary>
        Public Function NewistRealizeServiceRow() As istRealizeServiceRow
            Return CType(Me.NewRow,istRealizeServiceRow)
        End Function

        ''' <summary>
        ''' DataTable.NewRow calls this method, so every row the table creates is an
        ''' istRealizeServiceRow. The casts in NewistRealizeServiceRow, Item and the long Add
        ''' overload all depend on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRealizeServiceRow(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which row type to use when it allocates row arrays, such as those
        ''' returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRealizeServiceRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once, unlike DataRow.Delete, which only marks it. A
        ''' removed row is no longer tracked as a pending deletion in this table.
        ''' </summary>
        Public Sub RemoveistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istRealizeServiceRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed parent table, cast once in the constructor. Each property reaches its column field
        ''' through it without casting Me.Table again.
        ''' </summary>
        Private tableistRealizeService As istRealizeServiceDataTable

        ''' <summary>
        ''' Friend scope means rows come only from the table's NewRowFromBuilder, which supplies the
        ''' builder. Me.Table is already set when MyBase.New returns, so the cast below finds the
        ''' typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRealizeService = CType(Me.Table,istRealizeServiceDataTable)
        End Sub

        ''' <summary>
        ''' VB's CType of DBNull to String throws InvalidCastException. The getter catches it and
        ''' rethrows StrongTypingException with the original as the inner exception. Callers should
        ''' check IsFullNameNull before reading.
        ''' </summary>
        Public Property FullName() As String
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistRealizeService.FullNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other getters, this one does not wrap the cast, because the column rejects
        ''' DBNull and AutoIncrement fills it. Setting a value already used by another row in the
        ''' table throws ConstraintException while EnforceConstraints is True.
        ''' </summary>
        Public Property realserv_UniId() As Integer
            Get
                Return CType(Me(Me.tableistRealizeService.realserv_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistRealizeService.realserv_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading this property after Setrealserv_TechIdNull throws StrongTypingException, while
        ''' Isrealserv_TechIdNull returns True. Assigning any Integer through the setter makes the
        ''' property readable again.
        ''' </summary>
        Public Property realserv_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistRealizeService.realserv_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Boolean column holding DBNull is neither True nor False, so reading an unset flag
        ''' throws instead of returning False. Rows built by the long Add overload receive every
        ''' Boolean, but rows from NewistRealizeServiceRow start with these flags as DBNull.
        ''' </summary>
        Public Property realserv_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_SysActiveColumn) = value
            End Set
        End Property

        Public Property realserv_pretence_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistRealizeService.realserv_pretence_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Holds an Integer. Nothing in this schema ties it to the istVAT table, so matching its
        ''' value against vat_TechId is left to callers.
        ''' </summary>
        Public Property realserv_vat_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_vat_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistRealizeService.realserv_vat_TechIdColumn) = value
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
            Set(ByVal value As String)
                Me(Me.tableistRealizeService.realserv_NameColumn) = value
            End Set
        End Property

        Public Property realserv_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistRealizeService.realserv_CodeColumn) = value
            End Set
        End Property

        Public Property realserv_Sign() As String
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_SignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistRealizeService.realserv_SignColumn) = value
            End Set
        End Property

        Public Property realserv_Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_ActiveColumn) = value
            End Set
        End Property

        Public Property realserv_CenterView() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_CenterViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_CenterViewColumn) = value
            End Set
        End Property

        Public Property realserv_Margin() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_MarginColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_MarginColumn) = value
            End Set
        End Property

        Public Property realserv_Protected() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_ProtectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_ProtectedColumn) = value
            End Set
        End Property

        Public Property realserv_Service() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_ServiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_ServiceColumn) = value
            End Set
        End Property

        Public Property realserv_Interior() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_InteriorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_InteriorColumn) = value
            End Set
        End Property

        Public Property realserv_EU() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_EUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_EUColumn) = value
            End Set
        End Property

        Public Property realserv_NonEU() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_NonEUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_NonEUColumn) = value
            End Set
        End Property

        Public Property realserv_FlightTicket() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_FlightTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_FlightTicketColumn) = value
            End Set
        End Property

        Public Property realserv_Tax() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_TaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_TaxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Despite its name, the property reads and writes a Boolean, matching the column type
        ''' declared in InitClass.
        ''' </summary>
        Public Property realserv_InvoiceString() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_InvoiceStringColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistRealizeService.realserv_InvoiceStringColumn) = value
            End Set
        End Property

        Public Property realserv_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistRealizeService.realserv_CommentColumn) = value
            End Set
        End Property

        Public Property realserv_realservtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_realservtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistRealizeService.realserv_realservtype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date values are stored as set. The getter converts only non-null values, so a missing
        ''' date surfaces as StrongTypingException, never as a default date.
        ''' </summary>
        Public Property vatchange_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.vatchange_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistRealizeService.vatchange_DateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same guarded cast as the other Integer properties. Check Isvatchange_vat_TechId_ToNull
        ''' first when the value may be absent.
        ''' </summary>
        Public Property vatchange_vat_TechId_To() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.vatchange_vat_TechId_ToColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistRealizeService.vatchange_vat_TechId_ToColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Compares the stored value with DBNull without casting it. Calling this first is the way
        ''' to read FullName without the risk of StrongTypingException.
        ''' </summary>
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.FullNameColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value. From then on, the FullName getter throws until a new string is
        ''' assigned.
        ''' </summary>
        Public Sub SetFullNameNull()
            Me(Me.tableistRealizeService.FullNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_TechIdColumn)
        End Function

        Public Sub Setrealserv_TechIdNull()
            Me(Me.tableistRealizeService.realserv_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True for a row created with NewistRealizeServiceRow whose flag was never set,
        ''' since InitClass gives this column no default.
        ''' </summary>
        Public Function Isrealserv_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_SysActiveColumn)
        End Function

        Public Sub Setrealserv_SysActiveNull()
            Me(Me.tableistRealizeService.realserv_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_pretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_pretence_TechIdColumn)
        End Function

        Public Sub Setrealserv_pretence_TechIdNull()
            Me(Me.tableistRealizeService.realserv_pretence_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_vat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_vat_TechIdColumn)
        End Function

        Public Sub Setrealserv_vat_TechIdNull()
            Me(Me.tableistRealizeService.realserv_vat_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_NameColumn)
        End Function

        Public Sub Setrealserv_NameNull()
            Me(Me.tableistRealizeService.realserv_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_CodeColumn)
        End Function

        Public Sub Setrealserv_CodeNull()
            Me(Me.tableistRealizeService.realserv_CodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_SignNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_SignColumn)
        End Function

        Public Sub Setrealserv_SignNull()
            Me(Me.tableistRealizeService.realserv_SignColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_ActiveColumn)
        End Function

        Public Sub Setrealserv_ActiveNull()
            Me(Me.tableistRealizeService.realserv_ActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_CenterViewNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_CenterViewColumn)
        End Function

        Public Sub Setrealserv_CenterViewNull()
            Me(Me.tableistRealizeService.realserv_CenterViewColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_MarginColumn)
        End Function

        Public Sub Setrealserv_MarginNull()
            Me(Me.tableistRealizeService.realserv_MarginColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_ProtectedNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_ProtectedColumn)
        End Function

        Public Sub Setrealserv_ProtectedNull()
            Me(Me.tableistRealizeService.realserv_ProtectedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_ServiceColumn)
        End Function

        Public Sub Setrealserv_ServiceNull()
            Me(Me.tableistRealizeService.realserv_ServiceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_InteriorNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_InteriorColumn)
        End Function

        Public Sub Setrealserv_InteriorNull()
            Me(Me.tableistRealizeService.realserv_InteriorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_EUNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_EUColumn)
        End Function

        Public Sub Setrealserv_EUNull()
            Me(Me.tableistRealizeService.realserv_EUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_NonEUNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_NonEUColumn)
        End Function

        Public Sub Setrealserv_NonEUNull()
            Me(Me.tableistRealizeService.realserv_NonEUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_FlightTicketNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_FlightTicketColumn)
        End Function

        Public Sub Setrealserv_FlightTicketNull()
            Me(Me.tableistRealizeService.realserv_FlightTicketColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_TaxNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_TaxColumn)
        End Function

        Public Sub Setrealserv_TaxNull()
            Me(Me.tableistRealizeService.realserv_TaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_InvoiceStringNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_InvoiceStringColumn)
        End Function

        Public Sub Setrealserv_InvoiceStringNull()
            Me(Me.tableistRealizeService.realserv_InvoiceStringColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_CommentColumn)
        End Function

        Public Sub Setrealserv_CommentNull()
            Me(Me.tableistRealizeService.realserv_CommentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_realservtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_realservtype_UniIdColumn)
        End Function

        Public Sub Setrealserv_realservtype_UniIdNull()
            Me(Me.tableistRealizeService.realserv_realservtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isvatchange_DateNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.vatchange_DateColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in vatchange_Date. Later reads of the Date property throw until a date is
        ''' assigned again.
        ''' </summary>
        Public Sub Setvatchange_DateNull()
            Me(Me.tableistRealizeService.vatchange_DateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isvatchange_vat_TechId_ToNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.vatchange_vat_TechId_ToColumn)
        End Function

        ''' <summary>
        ''' Clears vatchange_vat_TechId_To to DBNull; Isvatchange_vat_TechId_ToNull then returns
        ''' True.
        ''' </summary>
        Public Sub Setvatchange_vat_TechId_ToNull()
            Me(Me.tableistRealizeService.vatchange_vat_TechId_ToColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istPretenceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields for the two-column istPretence table, bound in InitClass and rebound by
        ''' name in InitVars.
        ''' </summary>
        Private columnpretence_TechId As Global.System.Data.DataColumn
        Private columnpretence_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must stay "istPretence" because the DataSet's InitVars finds the table by that
        ''' name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPretence"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_TechId
            End Get
        End Property

        Public ReadOnly Property pretence_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' A typed view of Rows(index). An index outside 0 to Count - 1 throws from the Rows
        ''' collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPretenceRow
            Get
                Return CType(Me.Rows(index),istPretenceRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row created by NewistPretenceRow. A row owned by another table throws
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistPretenceRow(ByVal row As istPretenceRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The ItemArray order is pretence_TechId then pretence_Name, which matches the column
        ''' order in InitClass. Both columns are supplied, so no value is left at its default.
        ''' </summary>
        Public Overloads Function AddistPretenceRow(ByVal pretence_TechId As Integer, ByVal pretence_Name As String) As istPretenceRow
            Dim rowistPretenceRow As istPretenceRow = CType(Me.NewRow,istPretenceRow)
            Dim columnValuesArray() As Object = New Object() {pretence_TechId, pretence_Name}
            rowistPretenceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPretenceRow)
            Return rowistPretenceRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy. InitVars points the column fields at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPretenceDataTable = CType(MyBase.Clone,istPretenceDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPretenceDataTable
        End Function

        ''' <summary>
        ''' Name-based rebinding. Each string must match the column name used in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpretence_TechId = MyBase.Columns("pretence_TechId")
            Me.columnpretence_Name = MyBase.Columns("pretence_Name")
        End Sub

        ''' <summary>
        ''' Declares no key or unique constraint, unlike istRealizeService. Duplicate
        ''' pretence_TechId values are therefore accepted, and no Find method is offered.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpretence_TechId = New Global.System.Data.DataColumn("pretence_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_TechId)
            Me.columnpretence_Name = New Global.System.Data.DataColumn("pretence_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Name)
        End Sub

        Public Function NewistPretenceRow() As istPretenceRow
            Return CType(Me.NewRow,istPretenceRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates an istPretenceRow, which the casts in Item and
        ''' NewistPretenceRow rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPretenceRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPretenceRow)
        End Function

        ''' <summary>
        ''' Removes the row outright instead of marking it deleted.
        ''' </summary>
        Public Sub RemoveistPretenceRow(ByVal row As istPretenceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPretenceRow
        Inherits Global.System.Data.DataRow

        Private tableistPretence As istPretenceDataTable

        ''' <summary>
        ''' Caches the typed table right after the base constructor attaches the row, so property
        ''' access needs no repeated cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPretence = CType(Me.Table,istPretenceDataTable)
        End Sub

        ''' <summary>
        ''' Even pretence_TechId can hold DBNull here, so this getter wraps its cast and throws
        ''' StrongTypingException when the value is absent.
        ''' </summary>
        Public Property pretence_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPretence.pretence_TechIdColumn) = value
            End Set
        End Property

        Public Property pretence_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPretence.pretence_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Test this before reading pretence_TechId on a row made by NewistPretenceRow, because
        ''' such rows start with DBNull in both columns.
        ''' </summary>
        Public Function Ispretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_TechIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull. The pretence_TechId getter throws until a new Integer is assigned.
        ''' </summary>
        Public Sub Setpretence_TechIdNull()
            Me(Me.tableistPretence.pretence_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_NameColumn)
        End Function

        Public Sub Setpretence_NameNull()
            Me(Me.tableistPretence.pretence_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istVATDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields for istVAT, bound in InitClass and rebound in InitVars.
        ''' </summary>
        Private columnvat_UniId As Global.System.Data.DataColumn
        Private columnvat_Name As Global.System.Data.DataColumn
        Private columnvat_TechId As Global.System.Data.DataColumn
        Private columnvat_Multiply As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must stay "istVAT" so the DataSet's InitVars lookup succeeds.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istVAT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property vat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_UniId
            End Get
        End Property

        Public ReadOnly Property vat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Name
            End Get
        End Property

        Public ReadOnly Property vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_TechId
            End Get
        End Property

        Public ReadOnly Property vat_MultiplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Multiply
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows. An out-of-range index throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istVATRow
            Get
                Return CType(Me.Rows(index),istVATRow)
            End Get
        End Property

        Public Overloads Sub AddistVATRow(ByVal row As istVATRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' All four values are stored in column order: vat_UniId, vat_Name, vat_TechId and
        ''' vat_Multiply. vat_UniId is a plain Integer with no AutoIncrement, so callers must supply
        ''' it, and nothing stops two rows from sharing it.
        ''' </summary>
        Public Overloads Function AddistVATRow(ByVal vat_UniId As Integer, ByVal vat_Name As String, ByVal vat_TechId As Integer, ByVal vat_Multiply As Decimal) As istVATRow
            Dim rowistVATRow As istVATRow = CType(Me.NewRow,istVATRow)
            Dim columnValuesArray() As Object = New Object() {vat_UniId, vat_Name, vat_TechId, vat_Multiply}
            rowistVATRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistVATRow)
            Return rowistVATRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy, followed by rebinding of the column fields to the clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istVATDataTable = CType(MyBase.Clone,istVATDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istVATDataTable
        End Function

        ''' <summary>
        ''' Each name must match InitClass, or the field becomes Nothing and the related row
        ''' property fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnvat_UniId = MyBase.Columns("vat_UniId")
            Me.columnvat_Name = MyBase.Columns("vat_Name")
            Me.columnvat_TechId = MyBase.Columns("vat_TechId")
            Me.columnvat_Multiply = MyBase.Columns("vat_Multiply")
        End Sub

        ''' <summary>
        ''' No primary key or constraint is declared, so the table has no Find method. Every column
        ''' accepts DBNull because AllowDBNull stays at its default.
        ''' </summary>
        Private Sub InitClass()
            Me.columnvat_UniId = New Global.System.Data.DataColumn("vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_UniId)
            Me.columnvat_Name = New Global.System.Data.DataColumn("vat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Name)
            Me.columnvat_TechId = New Global.System.Data.DataColumn("vat_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_TechId)
            ' Decimal keeps vat_Multiply exact in base 10, so values such as 0.1 are stored
            ' without binary rounding.
            Me.columnvat_Multiply = New Global.System.Data.DataColumn("vat_Multiply", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Multiply)
        End Sub

        Public Function NewistVATRow() As istVATRow
            Return CType(Me.NewRow,istVATRow)
        End Function

        ''' <summary>
        ''' Makes every row the table creates an istVATRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istVATRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istVATRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveistVATRow(ByVal row As istVATRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istVATRow
        Inherits Global.System.Data.DataRow

        Private tableistVAT As istVATDataTable

        ''' <summary>
        ''' Caches the typed table once the base constructor has attached the row.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistVAT = CType(Me.Table,istVATDataTable)
        End Sub

        ''' <summary>
        ''' Unlike realserv_UniId, this key-like column allows DBNull, so its getter wraps the cast
        ''' and throws StrongTypingException when no value is set.
        ''' </summary>
        Public Property vat_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistVAT.vat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistVAT.vat_UniIdColumn) = value
            End Set
        End Property

        Public Property vat_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistVAT.vat_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistVAT.vat_NameColumn) = value
            End Set
        End Property

        Public Property vat_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistVAT.vat_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistVAT.vat_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored Decimal exactly. If the value is DBNull, the cast fails and
        ''' StrongTypingException is thrown, so callers should check Isvat_MultiplyNull first.
        ''' </summary>
        Public Property vat_Multiply() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistVAT.vat_MultiplyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistVAT.vat_MultiplyColumn) = value
            End Set
        End Property

        Public Function Isvat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistVAT.vat_UniIdColumn)
        End Function

        Public Sub Setvat_UniIdNull()
            Me(Me.tableistVAT.vat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isvat_NameNull() As Boolean
            Return Me.IsNull(Me.tableistVAT.vat_NameColumn)
        End Function

        Public Sub Setvat_NameNull()
            Me(Me.tableistVAT.vat_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isvat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistVAT.vat_TechIdColumn)
        End Function

        Public Sub Setvat_TechIdNull()
            Me(Me.tableistVAT.vat_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True for rows created with NewistVATRow until vat_Multiply is assigned, since
        ''' the column has no default.
        ''' </summary>
        Public Function Isvat_MultiplyNull() As Boolean
            Return Me.IsNull(Me.tableistVAT.vat_MultiplyColumn)
        End Function

        ''' <summary>
        ''' Puts vat_Multiply back to DBNull. After this, Isvat_MultiplyNull returns True and the
        ''' getter throws.
        ''' </summary>
        Public Sub Setvat_MultiplyNull()
            Me(Me.tableistVAT.vat_MultiplyColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
