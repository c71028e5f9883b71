Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class ClientDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handles to the seven tables. InitClass fills them while building the set, and InitVars
    ''' refills them by name from the Tables collection. Each must name the same object that
    ''' MyBase.Tables holds under that name, or the typed properties and the base collection would
    ''' disagree.
    ''' </summary>
    Private tableistClient As istClientDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistUser As istUserDataTable
    Private tableistCountry As istCountryDataTable
    Private tableistClientType As istClientTypeDataTable
    Private tableistClientRef As istClientRefDataTable
    ''' <summary>
    ''' Holds rows of ID, Name, PostCode, City and Address. Unlike istClient, this table gets no key
    ''' or unique constraint, so several rows may carry the same ID.
    ''' </summary>
    Private tableDuplicationCheck As DuplicationCheckDataTable

    ''' <summary>
    ''' Builds the whole schema in code. InitClass runs between BeginInit and EndInit, so the set is
    ''' marked as initializing while its seven tables are created and added, and EndInit completes
    ''' the setup once they are all in place.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        ' InitClass must run before any typed property is read, because every table field stays
        ' Nothing until it does.
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field instead of looking the table up by name on each call.
    ''' DesignerSerializationVisibility.Content tells a designer to serialize the table's contents,
    ''' which fits a property that has no setter.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClient() As istClientDataTable
        Get
            Return Me.tableistClient
        End Get
    End Property

    ''' <summary>
    ''' No relation or foreign key in this set links office_TechId to
    ''' istClient.client_office_TechId. A client row may therefore carry an office number that
    ''' matches no row here, and EnforceConstraints will not reject it.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    ''' <summary>
    ''' As with the office table, the set declares no relation between user_TechId and
    ''' istClient.client_user_TechId. Matching the two is left to whatever code reads both tables.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    ''' <summary>
    ''' Country rows carry a country_UniId and a country_NameHun text. Client rows point at them
    ''' only through equal values in client_country_UniId, and nothing in the set enforces that
    ''' match.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property

    ''' <summary>
    ''' The type name lives both here and in istClient.clienttype_Name. The set does not keep the
    ''' two copies in step, so changing one leaves the other as it was.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClientType() As istClientTypeDataTable
        Get
            Return Me.tableistClientType
        End Get
    End Property

    ''' <summary>
    ''' istClientRef reuses the column names client_TechId and client_Name but is a separate
    ''' two-column table. Rows added here do not appear in istClient, and the reverse holds too.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClientRef() As istClientRefDataTable
        Get
            Return Me.tableistClientRef
        End Get
    End Property

    ''' <summary>
    ''' Exposes the DuplicationCheck table. Nothing in this class fills it, and its rows are not
    ''' tied to istClient by any relation or constraint.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuplicationCheck() As DuplicationCheckDataTable
        Get
            Return Me.tableDuplicationCheck
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies structure only, never rows, so the copy has the same seven empty
    ''' tables. InitVars is then called on the copy so its typed fields are tied to the tables in
    ''' its own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because the base Clone creates an instance of the object's runtime type,
        ' which here is ClientDS.
        Dim cln As ClientDS = CType(MyBase.Clone,ClientDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds each typed table field by looking up its name in the Tables collection, then asks
    ''' that table to rebind its own column fields the same way. It is Friend, so only code in this
    ''' assembly, such as Clone, can call it.
    ''' </summary>
    Friend Sub InitVars()
        ' When the name lookup finds nothing it returns Nothing, and CType of Nothing stays
        ' Nothing, so a missing table leaves the field empty instead of throwing. A table of that
        ' name that is not istClientDataTable would make the cast throw InvalidCastException.
        Me.tableistClient = CType(MyBase.Tables("istClient"),istClientDataTable)
        ' The guard skips the column rebind when the table is absent. The matching typed property
        ' then returns Nothing instead of failing here.
        If (Not (Me.tableistClient) Is Nothing) Then
            Me.tableistClient.InitVars
        End If
        Me.tableistOffice = CType(MyBase.Tables("istOffice"),istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars
        End If
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        Me.tableistCountry = CType(MyBase.Tables("istCountry"),istCountryDataTable)
        If (Not (Me.tableistCountry) Is Nothing) Then
            Me.tableistCountry.InitVars
        End If
        Me.tableistClientType = CType(MyBase.Tables("istClientType"),istClientTypeDataTable)
        If (Not (Me.tableistClientType) Is Nothing) Then
            Me.tableistClientType.InitVars
        End If
        Me.tableistClientRef = CType(MyBase.Tables("istClientRef"),istClientRefDataTable)
        If (Not (Me.tableistClientRef) Is Nothing) Then
            Me.tableistClientRef.InitVars
        End If
        ' DuplicationCheck is rebound last, in the same order InitClass adds the tables. Because
        ' every lookup is by name, the order of these blocks does not change the result.
        Me.tableDuplicationCheck = CType(MyBase.Tables("DuplicationCheck"),DuplicationCheckDataTable)
        If (Not (Me.tableDuplicationCheck) Is Nothing) Then
            Me.tableDuplicationCheck.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the set-wide options first, then creates and adds each table in turn. None of the
    ''' tables sets a Locale of its own, so each one follows the culture given to the set here.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName is the root element name used when the set is written to or read from XML.
        Me.DataSetName = "ClientDS"
        Me.Prefix = ""
        ' Namespace and Prefix affect only XML reading and writing. They change nothing about rows
        ' held in memory.
        Me.Namespace = "http://www.tempuri.org/ClientDS.xsd"
        ' Fixes the culture used by the tables for string comparison, sorting, Select filters and
        ' case handling, whatever the machine's regional settings are. The unique check on string
        ' values would follow this culture as well.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, adding an istClient row whose client_UniId matches an
        ' existing row throws ConstraintException at once. With enforcement off, the check would
        ' wait until it is switched back on.
        Me.EnforceConstraints = true
        ' Each table is created and then added straight away. The typed constructor has already
        ' built the table's columns, so the table arrives in the set complete.
        Me.tableistClient = New istClientDataTable
        MyBase.Tables.Add(Me.tableistClient)
        Me.tableistOffice = New istOfficeDataTable
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistUser = New istUserDataTable
        MyBase.Tables.Add(Me.tableistUser)
        Me.tableistCountry = New istCountryDataTable
        MyBase.Tables.Add(Me.tableistCountry)
        Me.tableistClientType = New istClientTypeDataTable
        MyBase.Tables.Add(Me.tableistClientType)
        Me.tableistClientRef = New istClientRefDataTable
        MyBase.Tables.Add(Me.tableistClientRef)
        ' DuplicationCheck is added last. The set ends with seven tables and no DataRelation
        ' between any of them.
        Me.tableDuplicationCheck = New DuplicationCheckDataTable
        MyBase.Tables.Add(Me.tableDuplicationCheck)
    End Sub

    Partial Public Class istClientDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column objects are cached so that row accessors can index by DataColumn instead of by
        ''' name. InitClass creates them and InitVars finds them again by name after a clone, so the
        ''' name strings in those two methods must stay identical.
        ''' </summary>
        Private columnclient_UniId As Global.System.Data.DataColumn
        Private columnclient_TechId As Global.System.Data.DataColumn
        Private columnclient_SysActive As Global.System.Data.DataColumn
        Private columnclient_office_TechId As Global.System.Data.DataColumn
        Private columnclient_user_TechId As Global.System.Data.DataColumn
        Private columnclient_clienttype_UniId As Global.System.Data.DataColumn
        Private columnclient_country_UniId As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn
        Private columnclient_CompressedName As Global.System.Data.DataColumn
        Private columnclient_Code As Global.System.Data.DataColumn
        Private columnclient_Date As Global.System.Data.DataColumn
        Private columnclient_KeepBookingClientCode As Global.System.Data.DataColumn
        Private columnclient_Active As Global.System.Data.DataColumn
        Private columnclient_TAXNumber As Global.System.Data.DataColumn
        Private columnclient_BankName As Global.System.Data.DataColumn
        Private columnclient_Client As Global.System.Data.DataColumn
        Private columnclient_Supplier As Global.System.Data.DataColumn
        Private columnclient_ClientBookingCode As Global.System.Data.DataColumn
        Private columnclient_SupplierBookingCode As Global.System.Data.DataColumn
        Private columnclient_Organizer As Global.System.Data.DataColumn
        Private columnclient_Reseller As Global.System.Data.DataColumn
        Private columnclient_OrganizerAgent As Global.System.Data.DataColumn
        Private columnclient_OrganizerConsignee As Global.System.Data.DataColumn
        Private columnclient_ResellerAgent As Global.System.Data.DataColumn
        Private columnclient_ResellerConsignee As Global.System.Data.DataColumn
        Private columnclient_Representation As Global.System.Data.DataColumn
        Private columnclient_ContactName As Global.System.Data.DataColumn
        Private columnclient_ContactPhone As Global.System.Data.DataColumn
        Private columnclient_client_TechId As Global.System.Data.DataColumn
        Private columnclient_Comment As Global.System.Data.DataColumn
        Private columnclient_trag_UniId As Global.System.Data.DataColumn
        Private columnclient_B2C As Global.System.Data.DataColumn
        Private columnclient_B2B As Global.System.Data.DataColumn
        Private columnclient_OrganizerMixed As Global.System.Data.DataColumn
        Private columnclient_ResellerMixed As Global.System.Data.DataColumn
        Private columnclient_Delivered As Global.System.Data.DataColumn
        Private columnclient_airline_BSPCode As Global.System.Data.DataColumn
        Private columnclient_PCC As Global.System.Data.DataColumn
        Private columnclient_CustomDeadline As Global.System.Data.DataColumn
        Private columnclient_CustomDeadlineDays As Global.System.Data.DataColumn
        Private columnclient_Guide As Global.System.Data.DataColumn
        Private columnclient_airline_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' clienttype_Name and trag_UID lack the client_ prefix the other columns carry.
        ''' clienttype_Name shares its name with istClientType's name column, but here it is a plain
        ''' stored value with no expression or relation behind it.
        ''' </summary>
        Private columnclienttype_Name As Global.System.Data.DataColumn
        Private columntrag_UID As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is set before InitClass, so the table already carries the name istClient
        ''' when its schema is built and when ClientDS.InitVars later finds it by that name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istClient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' The key column. It is the only column in this table with AllowDBNull off, a unique
        ''' constraint and auto-increment, all of which are set at the end of InitClass.
        ''' </summary>
        Public ReadOnly Property client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_UniId
            End Get
        End Property

        ''' <summary>
        ''' An ordinary Integer column with no constraint. The default loop in InitClass gives new
        ''' rows 0 here instead of DBNull.
        ''' </summary>
        Public ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property

        ''' <summary>
        ''' The one Boolean column whose default InitClass sets to True. Every other Boolean column
        ''' in this table starts False.
        ''' </summary>
        Public ReadOnly Property client_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_SysActive
            End Get
        End Property

        Public ReadOnly Property client_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_office_TechId
            End Get
        End Property

        Public ReadOnly Property client_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_user_TechId
            End Get
        End Property

        Public ReadOnly Property client_clienttype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_clienttype_UniId
            End Get
        End Property

        Public ReadOnly Property client_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_country_UniId
            End Get
        End Property

        Public ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property

        Public ReadOnly Property client_CompressedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_CompressedName
            End Get
        End Property

        Public ReadOnly Property client_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Code
            End Get
        End Property

        ''' <summary>
        ''' client_Date is a Date column, a type the default loop in InitClass does not handle. A
        ''' new row's date therefore stays DBNull until it is set.
        ''' </summary>
        Public ReadOnly Property client_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Date
            End Get
        End Property

        Public ReadOnly Property client_KeepBookingClientCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_KeepBookingClientCode
            End Get
        End Property

        Public ReadOnly Property client_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Active
            End Get
        End Property

        Public ReadOnly Property client_TAXNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TAXNumber
            End Get
        End Property

        Public ReadOnly Property client_BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_BankName
            End Get
        End Property

        Public ReadOnly Property client_ClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Client
            End Get
        End Property

        Public ReadOnly Property client_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Supplier
            End Get
        End Property

        Public ReadOnly Property client_ClientBookingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ClientBookingCode
            End Get
        End Property

        Public ReadOnly Property client_SupplierBookingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_SupplierBookingCode
            End Get
        End Property

        Public ReadOnly Property client_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Organizer
            End Get
        End Property

        Public ReadOnly Property client_ResellerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Reseller
            End Get
        End Property

        Public ReadOnly Property client_OrganizerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_OrganizerAgent
            End Get
        End Property

        Public ReadOnly Property client_OrganizerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_OrganizerConsignee
            End Get
        End Property

        Public ReadOnly Property client_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerAgent
            End Get
        End Property

        Public ReadOnly Property client_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerConsignee
            End Get
        End Property

        Public ReadOnly Property client_RepresentationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Representation
            End Get
        End Property

        Public ReadOnly Property client_ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ContactName
            End Get
        End Property

        Public ReadOnly Property client_ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ContactPhone
            End Get
        End Property

        Public ReadOnly Property client_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_client_TechId
            End Get
        End Property

        Public ReadOnly Property client_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Comment
            End Get
        End Property

        Public ReadOnly Property client_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_trag_UniId
            End Get
        End Property

        Public ReadOnly Property client_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_B2C
            End Get
        End Property

        Public ReadOnly Property client_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_B2B
            End Get
        End Property

        Public ReadOnly Property client_OrganizerMixedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_OrganizerMixed
            End Get
        End Property

        Public ReadOnly Property client_ResellerMixedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerMixed
            End Get
        End Property

        Public ReadOnly Property client_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Delivered
            End Get
        End Property

        Public ReadOnly Property client_airline_BSPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_airline_BSPCode
            End Get
        End Property

        Public ReadOnly Property client_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_PCC
            End Get
        End Property

        Public ReadOnly Property client_CustomDeadlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_CustomDeadline
            End Get
        End Property

        Public ReadOnly Property client_CustomDeadlineDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_CustomDeadlineDays
            End Get
        End Property

        Public ReadOnly Property client_GuideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Guide
            End Get
        End Property

        Public ReadOnly Property client_airline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_airline_UniId
            End Get
        End Property

        Public ReadOnly Property clienttype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclienttype_Name
            End Get
        End Property

        Public ReadOnly Property trag_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_UID
            End Get
        End Property

        ''' <summary>
        ''' Forwards to Rows.Count. Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer: table(i) returns the i-th row already cast. An index outside 0 to Count -
        ''' 1 throws from the Rows collection. The cast succeeds for rows built by this table,
        ''' because NewRowFromBuilder creates istClientRow objects.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientRow
            Get
                Return CType(Me.Rows(index),istClientRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row made earlier by NewistClientRow. Rows.Add throws if the row already belongs
        ''' to a table, this one or another, and also if its client_UniId collides under the unique
        ''' constraint.
        ''' </summary>
        Public Overloads Sub AddistClientRow(ByVal row As istClientRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. The caller passes every column except the key,
        ''' and the returned row carries the key the counter handed out, for example -1 for the
        ''' first key drawn.
        ''' </summary>
        Public Overloads Function AddistClientRow(ByVal client_TechId As Integer, ByVal client_SysActive As Boolean, ByVal client_office_TechId As Integer, ByVal client_user_TechId As Integer, ByVal client_clienttype_UniId As Integer, ByVal client_country_UniId As Integer, ByVal client_Name As String, ByVal client_CompressedName As String, ByVal client_Code As String, ByVal client_Date As Date, ByVal client_KeepBookingClientCode As String, ByVal client_Active As Boolean, ByVal client_TAXNumber As String, ByVal client_BankName As String, ByVal client_Client As Boolean, ByVal client_Supplier As Boolean, ByVal client_ClientBookingCode As String, ByVal client_SupplierBookingCode As String, ByVal client_Organizer As Boolean, ByVal client_Reseller As Boolean, ByVal client_OrganizerAgent As Boolean, ByVal client_OrganizerConsignee As Boolean, ByVal client_ResellerAgent As Boolean, ByVal client_ResellerConsignee As Boolean, ByVal client_Representation As Boolean, ByVal client_ContactName As String, ByVal client_ContactPhone As String, ByVal client_client_TechId As Integer, ByVal client_Comment As String, ByVal client_trag_UniId As Integer, ByVal client_B2C As Boolean, ByVal client_B2B As Boolean, ByVal client_OrganizerMixed As Boolean, ByVal client_ResellerMixed As Boolean, ByVal client_Delivered As Boolean, ByVal client_airline_BSPCode As String, ByVal client_PCC As String, ByVal client_CustomDeadline As Boolean, ByVal client_CustomDeadlineDays As Integer, ByVal client_Guide As String, ByVal client_airline_UniId As Integer, ByVal clienttype_Name As String, ByVal trag_UID As String) As istClientRow
            Dim rowistClientRow As istClientRow = CType(Me.NewRow,istClientRow)
            ' ItemArray assigns by position, so this array must follow the column order of
            ' InitClass exactly. The leading Nothing sits in the client_UniId slot, and a Nothing
            ' entry makes ItemArray keep that column's own value, which here is the auto-increment
            ' number.
            Dim columnValuesArray() As Object = New Object() {Nothing, client_TechId, client_SysActive, client_office_TechId, client_user_TechId, client_clienttype_UniId, client_country_UniId, client_Name, client_CompressedName, client_Code, client_Date, client_KeepBookingClientCode, client_Active, client_TAXNumber, client_BankName, client_Client, client_Supplier, client_ClientBookingCode, client_SupplierBookingCode, client_Organizer, client_Reseller, client_OrganizerAgent, client_OrganizerConsignee, client_ResellerAgent, client_ResellerConsignee, client_Representation, client_ContactName, client_ContactPhone, client_client_TechId, client_Comment, client_trag_UniId, client_B2C, client_B2B, client_OrganizerMixed, client_ResellerMixed, client_Delivered, client_airline_BSPCode, client_PCC, client_CustomDeadline, client_CustomDeadlineDays, client_Guide, client_airline_UniId, clienttype_Name, trag_UID}
            ' Assigning ItemArray converts each value to its column's type. A value that cannot be
            ' converted throws here, before the row joins the table.
            rowistClientRow.ItemArray = columnValuesArray
            ' Adding runs the unique key check. Since the key came from the counter, a clash
            ' occurs only if a row already in the table holds that same negative number.
            Me.Rows.Add(rowistClientRow)
            Return rowistClientRow
        End Function

        ''' <summary>
        ''' Finds a row by client_UniId through the primary key that Constraint1 sets. It returns
        ''' Nothing when no row has that key; for example, FindByclient_UniId(-1) on a table whose
        ''' only row has key 5 gives Nothing.
        ''' </summary>
        Public Function FindByclient_UniId(ByVal client_UniId As Integer) As istClientRow
            Return CType(Me.Rows.Find(New Object() {client_UniId}),istClientRow)
        End Function

        ''' <summary>
        ''' Lets For Each run over the table directly. Items come back as Object but are
        ''' istClientRow instances, so a typed loop variable works without extra casts.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies the columns and constraints but no rows. InitVars then points the
        ''' copy's column fields at the copy's own columns, so the copy's accessors do not reach
        ''' into this table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientDataTable = CType(MyBase.Clone,istClientDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this whenever it needs a fresh table of the same kind, as Clone
        ''' does. The new table is therefore an istClientDataTable, which is why the cast in Clone
        ''' holds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientDataTable
        End Function

        ''' <summary>
        ''' Rebinds every column field by name. A name that is not found yields Nothing for that
        ''' field, and any row accessor using it would then fail. Called by ClientDS.InitVars and by
        ''' Clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnclient_UniId = MyBase.Columns("client_UniId")
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_SysActive = MyBase.Columns("client_SysActive")
            Me.columnclient_office_TechId = MyBase.Columns("client_office_TechId")
            Me.columnclient_user_TechId = MyBase.Columns("client_user_TechId")
            Me.columnclient_clienttype_UniId = MyBase.Columns("client_clienttype_UniId")
            Me.columnclient_country_UniId = MyBase.Columns("client_country_UniId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnclient_CompressedName = MyBase.Columns("client_CompressedName")
            Me.columnclient_Code = MyBase.Columns("client_Code")
            Me.columnclient_Date = MyBase.Columns("client_Date")
            Me.columnclient_KeepBookingClientCode = MyBase.Columns("client_KeepBookingClientCode")
            Me.columnclient_Active = MyBase.Columns("client_Active")
            Me.columnclient_TAXNumber = MyBase.Columns("client_TAXNumber")
            Me.columnclient_BankName = MyBase.Columns("client_BankName")
            Me.columnclient_Client = MyBase.Columns("client_Client")
            Me.columnclient_Supplier = MyBase.Columns("client_Supplier")
            Me.columnclient_ClientBookingCode = MyBase.Columns("client_ClientBookingCode")
            Me.columnclient_SupplierBookingCode = MyBase.Columns("client_SupplierBookingCode")
            Me.columnclient_Organizer = MyBase.Columns("client_Organizer")
            Me.columnclient_Reseller = MyBase.Columns("client_Reseller")
            Me.columnclient_OrganizerAgent = MyBase.Columns("client_OrganizerAgent")
            Me.columnclient_OrganizerConsignee = MyBase.Columns("client_OrganizerConsignee")
            Me.columnclient_ResellerAgent = MyBase.Columns("client_ResellerAgent")
            Me.columnclient_ResellerConsignee = MyBase.Columns("client_ResellerConsignee")
            Me.columnclient_Representation = MyBase.Columns("client_Representation")
            Me.columnclient_ContactName = MyBase.Columns("client_ContactName")
            Me.columnclient_ContactPhone = MyBase.Columns("client_ContactPhone")
            Me.columnclient_client_TechId = MyBase.Columns("client_client_TechId")
            Me.columnclient_Comment = MyBase.Columns("client_Comment")
            Me.columnclient_trag_UniId = MyBase.Columns("client_trag_UniId")
            Me.columnclient_B2C = MyBase.Columns("client_B2C")
            Me.columnclient_B2B = MyBase.Columns("client_B2B")
            Me.columnclient_OrganizerMixed = MyBase.Columns("client_OrganizerMixed")
            Me.columnclient_ResellerMixed = MyBase.Columns("client_ResellerMixed")
            Me.columnclient_Delivered = MyBase.Columns("client_Delivered")
            Me.columnclient_airline_BSPCode = MyBase.Columns("client_airline_BSPCode")
            Me.columnclient_PCC = MyBase.Columns("client_PCC")
            Me.columnclient_CustomDeadline = MyBase.Columns("client_CustomDeadline")
            Me.columnclient_CustomDeadlineDays = MyBase.Columns("client_CustomDeadlineDays")
            Me.columnclient_Guide = MyBase.Columns("client_Guide")
            Me.columnclient_airline_UniId = MyBase.Columns("client_airline_UniId")
            Me.columnclienttype_Name = MyBase.Columns("clienttype_Name")
            Me.columntrag_UID = MyBase.Columns("trag_UID")
        End Sub

        ''' <summary>
        ''' Creates the 44 columns in a fixed order, then sets the key rules and the defaults.
        ''' AddistClientRow and any positional use of ItemArray depend on that order.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element makes the column an XML element, not an attribute, when the
            ' table is written or read as XML. The Nothing argument means the column has no
            ' expression.
            Me.columnclient_UniId = New Global.System.Data.DataColumn("client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_UniId)
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_SysActive = New Global.System.Data.DataColumn("client_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_SysActive)
            Me.columnclient_office_TechId = New Global.System.Data.DataColumn("client_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_office_TechId)
            Me.columnclient_user_TechId = New Global.System.Data.DataColumn("client_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_user_TechId)
            Me.columnclient_clienttype_UniId = New Global.System.Data.DataColumn("client_clienttype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_clienttype_UniId)
            Me.columnclient_country_UniId = New Global.System.Data.DataColumn("client_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_country_UniId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnclient_CompressedName = New Global.System.Data.DataColumn("client_CompressedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_CompressedName)
            Me.columnclient_Code = New Global.System.Data.DataColumn("client_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Code)
            Me.columnclient_Date = New Global.System.Data.DataColumn("client_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Date)
            Me.columnclient_KeepBookingClientCode = New Global.System.Data.DataColumn("client_KeepBookingClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_KeepBookingClientCode)
            Me.columnclient_Active = New Global.System.Data.DataColumn("client_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Active)
            Me.columnclient_TAXNumber = New Global.System.Data.DataColumn("client_TAXNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TAXNumber)
            Me.columnclient_BankName = New Global.System.Data.DataColumn("client_BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_BankName)
            Me.columnclient_Client = New Global.System.Data.DataColumn("client_Client", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Client)
            Me.columnclient_Supplier = New Global.System.Data.DataColumn("client_Supplier", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Supplier)
            Me.columnclient_ClientBookingCode = New Global.System.Data.DataColumn("client_ClientBookingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ClientBookingCode)
            Me.columnclient_SupplierBookingCode = New Global.System.Data.DataColumn("client_SupplierBookingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_SupplierBookingCode)
            Me.columnclient_Organizer = New Global.System.Data.DataColumn("client_Organizer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Organizer)
            Me.columnclient_Reseller = New Global.System.Data.DataColumn("client_Reseller", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Reseller)
            Me.columnclient_OrganizerAgent = New Global.System.Data.DataColumn("client_OrganizerAgent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerAgent)
            Me.columnclient_OrganizerConsignee = New Global.System.Data.DataColumn("client_OrganizerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerConsignee)
            Me.columnclient_ResellerAgent = New Global.System.Data.DataColumn("client_ResellerAgent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerAgent)
            Me.columnclient_ResellerConsignee = New Global.System.Data.DataColumn("client_ResellerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerConsignee)
            Me.columnclient_Representation = New Global.System.Data.DataColumn("client_Representation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Representation)
            Me.columnclient_ContactName = New Global.System.Data.DataColumn("client_ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ContactName)
            Me.columnclient_ContactPhone = New Global.System.Data.DataColumn("client_ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ContactPhone)
            Me.columnclient_client_TechId = New Global.System.Data.DataColumn("client_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_client_TechId)
            Me.columnclient_Comment = New Global.System.Data.DataColumn("client_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Comment)
            Me.columnclient_trag_UniId = New Global.System.Data.DataColumn("client_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_trag_UniId)
            Me.columnclient_B2C = New Global.System.Data.DataColumn("client_B2C", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_B2C)
            Me.columnclient_B2B = New Global.System.Data.DataColumn("client_B2B", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_B2B)
            Me.columnclient_OrganizerMixed = New Global.System.Data.DataColumn("client_OrganizerMixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerMixed)
            Me.columnclient_ResellerMixed = New Global.System.Data.DataColumn("client_ResellerMixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerMixed)
            Me.columnclient_Delivered = New Global.System.Data.DataColumn("client_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Delivered)
            Me.columnclient_airline_BSPCode = New Global.System.Data.DataColumn("client_airline_BSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_airline_BSPCode)
            Me.columnclient_PCC = New Global.System.Data.DataColumn("client_PCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_PCC)
            Me.columnclient_CustomDeadline = New Global.System.Data.DataColumn("client_CustomDeadline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_CustomDeadline)
            Me.columnclient_CustomDeadlineDays = New Global.System.Data.DataColumn("client_CustomDeadlineDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_CustomDeadlineDays)
            Me.columnclient_Guide = New Global.System.Data.DataColumn("client_Guide", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Guide)
            Me.columnclient_airline_UniId = New Global.System.Data.DataColumn("client_airline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_airline_UniId)
            Me.columnclienttype_Name = New Global.System.Data.DataColumn("clienttype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclienttype_Name)
            Me.columntrag_UID = New Global.System.Data.DataColumn("trag_UID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_UID)
            ' Passing true as the last argument makes Constraint1 the table's primary key as well
            ' as a unique constraint. Rows.Find in FindByclient_UniId needs that primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnclient_UniId}, true))
            ' Auto-increment with seed -1 and step -1 numbers rows made in memory -1, -2, -3 and
            ' so on. Those keys can never equal a positive key value.
            Me.columnclient_UniId.AutoIncrement = true
            Me.columnclient_UniId.AutoIncrementSeed = -1
            Me.columnclient_UniId.AutoIncrementStep = -1
            ' AllowDBNull off and Unique on state again what the primary key constraint already
            ' implies. A null or repeated client_UniId is refused either way.
            Me.columnclient_UniId.AllowDBNull = false
            Me.columnclient_UniId.Unique = true
            ' A new partner starts empty, not null: the screens compare and measure its values.
            For Each c As Global.System.Data.DataColumn In MyBase.Columns
                ' The key is left out of the default loop because it already takes its values from
                ' the auto-increment counter, and a fixed default would conflict with that.
                If c Is Me.columnclient_UniId Then Continue For
                ' Defaults are chosen by column type, so any column created above this loop gets
                ' the same empty value without extra code. A column created after the loop would
                ' get no default.
                If c.DataType Is GetType(String) Then
                    c.DefaultValue = ""
                ElseIf c.DataType Is GetType(Boolean) Then
                    c.DefaultValue = False
                ElseIf c.DataType Is GetType(Integer) OrElse c.DataType Is GetType(Decimal) OrElse c.DataType Is GetType(Short) Then
                    ' Convert.ChangeType turns the Integer literal 0 into the column's own type,
                    ' for example Short 0 for a Short column, so the default matches the column's
                    ' DataType.
                    c.DefaultValue = Global.System.Convert.ChangeType(0, c.DataType)
                End If
            Next
            ' This line must run after the loop. The loop has just set SysActive to False like
            ' every other Boolean column, and this overrides it; swapping the two would leave new
            ' rows with False.
            Me.columnclient_SysActive.DefaultValue = True
        End Sub

        ''' <summary>
        ''' Returns a detached row that already has the defaults above and a key drawn from the
        ''' counter. The row is not in Rows until AddistClientRow is called, and a row that is never
        ''' added still uses up its key number.
        ''' </summary>
        Public Function NewistClientRow() As istClientRow
            Return CType(Me.NewRow,istClientRow)
        End Function

        ''' <summary>
        ''' DataTable.NewRow and row loading both call this, which is why every row in the table is
        ''' an istClientRow and the casts elsewhere succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table produces, so the row arrays it allocates
        ''' are typed as istClientRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no deletion is
        ''' left in the change record for it. Calling Delete on the row would keep one.
        ''' </summary>
        Public Sub RemoveistClientRow(ByVal row As istClientRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istClientRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The typed parent table, cached at construction. Every accessor reaches its DataColumn
        ''' through it, which relies on the table's column fields having been set by InitClass or
        ''' InitVars.
        ''' </summary>
        Private tableistClient As istClientDataTable

        ''' <summary>
        ''' Friend because rows are made only through the table's NewRowFromBuilder. Me.Table is
        ''' already set by the base constructor, so the cast can run right after it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClient = CType(Me.Table,istClientDataTable)
        End Sub

        ''' <summary>
        ''' No Try/Catch here, because AllowDBNull is off for this column. Setting a value another
        ''' row already holds throws ConstraintException while constraints are enforced.
        ''' </summary>
        Public Property client_UniId() As Integer
            Get
                Return CType(Me(Me.tableistClient.client_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a DBNull value makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as its inner exception. Call Isclient_TechIdNull
        ''' first when the value may be missing, for example after Setclient_TechIdNull.
        ''' </summary>
        Public Property client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A new row reads True here because of the default set last in InitClass. Only an explicit
        ''' assignment, Setclient_SysActiveNull, or DBNull loaded from outside changes that.
        ''' </summary>
        Public Property client_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A new row holds 0 here, not DBNull, so the getter returns 0 instead of throwing. Reading
        ''' alone cannot tell an unset value from an actual 0.
        ''' </summary>
        Public Property client_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_office_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the other Integer accessors: the setter boxes the Integer into the row,
        ''' the getter unboxes it, and only DBNull makes it throw.
        ''' </summary>
        Public Property client_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_user_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning here does not update clienttype_Name on the same row. The two columns are
        ''' written independently.
        ''' </summary>
        Public Property client_clienttype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_clienttype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_clienttype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The value is never checked against istCountry, so any Integer is accepted, including one
        ''' that matches no country row.
        ''' </summary>
        Public Property client_country_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_country_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A new row returns an empty string here because of the String default. A row loaded with
        ''' DBNull in this column throws instead, so check Isclient_NameNull when reading data that
        ''' came from outside.
        ''' </summary>
        Public Property client_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored exactly as given. Nothing in this class derives it from client_Name or keeps the
        ''' two in step.
        ''' </summary>
        Public Property client_CompressedName() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_CompressedNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_CompressedNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No uniqueness is declared on client_Code, so two rows may hold the same code. Only
        ''' client_UniId is unique in this table.
        ''' </summary>
        Public Property client_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_CodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' client_Date has no default, so on a fresh row this getter throws StrongTypingException
        ''' until a date is assigned. Isclient_DateNull returns True in that state.
        ''' </summary>
        Public Property client_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistClient.client_DateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessors hand back the stored text unchanged, with no trimming or case change.
        ''' The culture set on the DataSet affects only comparisons inside the table, not the values
        ''' read here.
        ''' </summary>
        Public Property client_KeepBookingClientCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_KeepBookingClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_KeepBookingClientCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' client_Active starts False on a new row, while client_SysActive starts True. They are
        ''' separate columns, and neither setter touches the other.
        ''' </summary>
        Public Property client_Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_ActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as text, so leading zeros and separators survive. No format check is made when the
        ''' value is set.
        ''' </summary>
        Public Property client_TAXNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_TAXNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_TAXNumberColumn) = value
            End Set
        End Property

        Public Property client_BankName() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_BankNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' client_Client and client_Supplier are independent Boolean flags. The table accepts both
        ''' True, both False, or either one alone.
        ''' </summary>
        Public Property client_Client() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ClientColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_ClientColumn) = value
            End Set
        End Property

        Public Property client_Supplier() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_SupplierColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_SupplierColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The client and supplier booking codes sit in separate columns. Writing one leaves the
        ''' other unchanged.
        ''' </summary>
        Public Property client_ClientBookingCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ClientBookingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_ClientBookingCodeColumn) = value
            End Set
        End Property

        Public Property client_SupplierBookingCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_SupplierBookingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_SupplierBookingCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The organizer and reseller flags and their Agent, Consignee and Mixed variants are all
        ''' separate Boolean columns with no rule between them in this table. For example,
        ''' client_OrganizerAgent may be True while client_Organizer is False.
        ''' </summary>
        Public Property client_Organizer() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_OrganizerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_OrganizerColumn) = value
            End Set
        End Property

        Public Property client_Reseller() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ResellerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_ResellerColumn) = value
            End Set
        End Property

        Public Property client_OrganizerAgent() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_OrganizerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_OrganizerAgentColumn) = value
            End Set
        End Property

        Public Property client_OrganizerConsignee() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_OrganizerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_OrganizerConsigneeColumn) = value
            End Set
        End Property

        Public Property client_ResellerAgent() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_ResellerAgentColumn) = value
            End Set
        End Property

        Public Property client_ResellerConsignee() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_ResellerConsigneeColumn) = value
            End Set
        End Property

        Public Property client_Representation() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_RepresentationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_RepresentationColumn) = value
            End Set
        End Property

        Public Property client_ContactName() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_ContactNameColumn) = value
            End Set
        End Property

        Public Property client_ContactPhone() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_ContactPhoneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer column named after client_TechId. This table sets up no self-relation on it,
        ''' so it may hold any Integer, including one that matches no row.
        ''' </summary>
        Public Property client_client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_client_TechIdColumn) = value
            End Set
        End Property

        Public Property client_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_CommentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' client_trag_UniId is an Integer, while trag_UID further down is a String. They are
        ''' separate columns, and setting one does not fill the other.
        ''' </summary>
        Public Property client_trag_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_trag_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' client_B2C and client_B2B are independent flags. Nothing in this table stops both from
        ''' being True.
        ''' </summary>
        Public Property client_B2C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_B2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_B2CColumn) = value
            End Set
        End Property

        Public Property client_B2B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_B2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_B2BColumn) = value
            End Set
        End Property

        Public Property client_OrganizerMixed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_OrganizerMixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_OrganizerMixedColumn) = value
            End Set
        End Property

        Public Property client_ResellerMixed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ResellerMixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_ResellerMixedColumn) = value
            End Set
        End Property

        Public Property client_Delivered() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_DeliveredColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a plain string with an empty default. The column constrains neither its length
        ''' nor its format.
        ''' </summary>
        Public Property client_airline_BSPCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_airline_BSPCodeColumn) = value
            End Set
        End Property

        Public Property client_PCC() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_PCCColumn) = value
            End Set
        End Property

        Public Property client_CustomDeadline() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_CustomDeadlineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_CustomDeadlineColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Holds a count of days with a default of 0. The table does not tie it to
        ''' client_CustomDeadline, so a row may carry a number of days while that flag is False.
        ''' </summary>
        Public Property client_CustomDeadlineDays() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_CustomDeadlineDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_CustomDeadlineDaysColumn) = value
            End Set
        End Property

        Public Property client_Guide() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_GuideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_GuideColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer with a default of 0, just like client_airline_BSPCode beside it has an empty
        ''' default. Neither column is checked against any other table.
        ''' </summary>
        Public Property client_airline_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_airline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_airline_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The row's own copy of the type name. Reading it does not consult istClientType, so it
        ''' returns what was stored in this row.
        ''' </summary>
        Public Property clienttype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.clienttype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.clienttype_NameColumn) = value
            End Set
        End Property

        Public Property trag_UID() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.trag_UIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.trag_UIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull checks the current value for DBNull. Pair it with the getter to avoid
        ''' StrongTypingException, for example: If Not r.Isclient_TechIdNull Then use
        ''' r.client_TechId.
        ''' </summary>
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_TechIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull. This is the only way through the typed API to empty the column, because
        ''' the Integer setter cannot take a null; the getter then throws until a value is set
        ''' again.
        ''' </summary>
        Public Sub Setclient_TechIdNull()
            Me(Me.tableistClient.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_SysActiveColumn)
        End Function

        ''' <summary>
        ''' After this call client_SysActive no longer reads True, and the getter throws until a
        ''' Boolean is assigned again.
        ''' </summary>
        Public Sub Setclient_SysActiveNull()
            Me(Me.tableistClient.client_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_office_TechIdColumn)
        End Function

        Public Sub Setclient_office_TechIdNull()
            Me(Me.tableistClient.client_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_user_TechIdColumn)
        End Function

        Public Sub Setclient_user_TechIdNull()
            Me(Me.tableistClient.client_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_clienttype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_clienttype_UniIdColumn)
        End Function

        Public Sub Setclient_clienttype_UniIdNull()
            Me(Me.tableistClient.client_clienttype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_country_UniIdColumn)
        End Function

        Public Sub Setclient_country_UniIdNull()
            Me(Me.tableistClient.client_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns False on a freshly made row, because the name defaults to an empty string. It
        ''' returns True only for DBNull, not for empty text.
        ''' </summary>
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_NameColumn)
        End Function

        Public Sub Setclient_NameNull()
            Me(Me.tableistClient.client_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_CompressedNameNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_CompressedNameColumn)
        End Function

        Public Sub Setclient_CompressedNameNull()
            Me(Me.tableistClient.client_CompressedNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_CodeColumn)
        End Function

        Public Sub Setclient_CodeNull()
            Me(Me.tableistClient.client_CodeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Unlike most null checks on this row, this one returns True on a new row, because the
        ''' Date column has no default.
        ''' </summary>
        Public Function Isclient_DateNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_DateColumn)
        End Function

        Public Sub Setclient_DateNull()
            Me(Me.tableistClient.client_DateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_KeepBookingClientCodeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_KeepBookingClientCodeColumn)
        End Function

        Public Sub Setclient_KeepBookingClientCodeNull()
            Me(Me.tableistClient.client_KeepBookingClientCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ActiveColumn)
        End Function

        Public Sub Setclient_ActiveNull()
            Me(Me.tableistClient.client_ActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_TAXNumberColumn)
        End Function

        Public Sub Setclient_TAXNumberNull()
            Me(Me.tableistClient.client_TAXNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_BankNameNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_BankNameColumn)
        End Function

        Public Sub Setclient_BankNameNull()
            Me(Me.tableistClient.client_BankNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ClientNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ClientColumn)
        End Function

        Public Sub Setclient_ClientNull()
            Me(Me.tableistClient.client_ClientColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_SupplierColumn)
        End Function

        Public Sub Setclient_SupplierNull()
            Me(Me.tableistClient.client_SupplierColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ClientBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ClientBookingCodeColumn)
        End Function

        Public Sub Setclient_ClientBookingCodeNull()
            Me(Me.tableistClient.client_ClientBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_SupplierBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_SupplierBookingCodeColumn)
        End Function

        Public Sub Setclient_SupplierBookingCodeNull()
            Me(Me.tableistClient.client_SupplierBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_OrganizerColumn)
        End Function

        Public Sub Setclient_OrganizerNull()
            Me(Me.tableistClient.client_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ResellerColumn)
        End Function

        Public Sub Setclient_ResellerNull()
            Me(Me.tableistClient.client_ResellerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerAgentNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_OrganizerAgentColumn)
        End Function

        Public Sub Setclient_OrganizerAgentNull()
            Me(Me.tableistClient.client_OrganizerAgentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_OrganizerConsigneeColumn)
        End Function

        Public Sub Setclient_OrganizerConsigneeNull()
            Me(Me.tableistClient.client_OrganizerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ResellerAgentColumn)
        End Function

        Public Sub Setclient_ResellerAgentNull()
            Me(Me.tableistClient.client_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ResellerConsigneeColumn)
        End Function

        Public Sub Setclient_ResellerConsigneeNull()
            Me(Me.tableistClient.client_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_RepresentationNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_RepresentationColumn)
        End Function

        Public Sub Setclient_RepresentationNull()
            Me(Me.tableistClient.client_RepresentationColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ContactNameNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ContactNameColumn)
        End Function

        Public Sub Setclient_ContactNameNull()
            Me(Me.tableistClient.client_ContactNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ContactPhoneColumn)
        End Function

        Public Sub Setclient_ContactPhoneNull()
            Me(Me.tableistClient.client_ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_client_TechIdColumn)
        End Function

        Public Sub Setclient_client_TechIdNull()
            Me(Me.tableistClient.client_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_CommentColumn)
        End Function

        Public Sub Setclient_CommentNull()
            Me(Me.tableistClient.client_CommentColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A new row returns False here, because the Integer default puts 0 in the column.
        ''' </summary>
        Public Function Isclient_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_trag_UniIdColumn)
        End Function

        Public Sub Setclient_trag_UniIdNull()
            Me(Me.tableistClient.client_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_B2CNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_B2CColumn)
        End Function

        Public Sub Setclient_B2CNull()
            Me(Me.tableistClient.client_B2CColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_B2BNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_B2BColumn)
        End Function

        Public Sub Setclient_B2BNull()
            Me(Me.tableistClient.client_B2BColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerMixedNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_OrganizerMixedColumn)
        End Function

        Public Sub Setclient_OrganizerMixedNull()
            Me(Me.tableistClient.client_OrganizerMixedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerMixedNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ResellerMixedColumn)
        End Function

        Public Sub Setclient_ResellerMixedNull()
            Me(Me.tableistClient.client_ResellerMixedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_DeliveredColumn)
        End Function

        Public Sub Setclient_DeliveredNull()
            Me(Me.tableistClient.client_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_airline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_airline_BSPCodeColumn)
        End Function

        Public Sub Setclient_airline_BSPCodeNull()
            Me(Me.tableistClient.client_airline_BSPCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_PCCNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_PCCColumn)
        End Function

        Public Sub Setclient_PCCNull()
            Me(Me.tableistClient.client_PCCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_CustomDeadlineNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_CustomDeadlineColumn)
        End Function

        Public Sub Setclient_CustomDeadlineNull()
            Me(Me.tableistClient.client_CustomDeadlineColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_CustomDeadlineDaysNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_CustomDeadlineDaysColumn)
        End Function

        Public Sub Setclient_CustomDeadlineDaysNull()
            Me(Me.tableistClient.client_CustomDeadlineDaysColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_GuideNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_GuideColumn)
        End Function

        Public Sub Setclient_GuideNull()
            Me(Me.tableistClient.client_GuideColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_airline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_airline_UniIdColumn)
        End Function

        Public Sub Setclient_airline_UniIdNull()
            Me(Me.tableistClient.client_airline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclienttype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClient.clienttype_NameColumn)
        End Function

        Public Sub Setclienttype_NameNull()
            Me(Me.tableistClient.clienttype_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A new row returns False here, because the String default makes trag_UID an empty string,
        ''' not DBNull.
        ''' </summary>
        Public Function Istrag_UIDNull() As Boolean
            Return Me.IsNull(Me.tableistClient.trag_UIDColumn)
        End Function

        Public Sub Settrag_UIDNull()
            Me(Me.tableistClient.trag_UIDColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istOfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two columns and no key: office_TechId accepts duplicates and DBNull, because InitClass
        ''' adds no constraint to this table.
        ''' </summary>
        Private columnoffice_TechId As Global.System.Data.DataColumn
        Private columnoffice_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Same construction order as istClient: the name is set first, then the columns are built
        ''' inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istOffice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property

        Public ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index must lie between 0 and Count - 1. The cast succeeds for rows built by this
        ''' table's NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index),istOfficeRow)
            End Get
        End Property

        Public Overloads Sub AddistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Unlike istClient, every column is passed in, including office_TechId, because no column
        ''' here auto-increments. AddistOfficeRow(3, name) stores 3 exactly as given.
        ''' </summary>
        Public Overloads Function AddistOfficeRow(ByVal office_TechId As Integer, ByVal office_Name As String) As istOfficeRow
            Dim rowistOfficeRow As istOfficeRow = CType(Me.NewRow,istOfficeRow)
            Dim columnValuesArray() As Object = New Object() {office_TechId, office_Name}
            rowistOfficeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistOfficeRow)
            Return rowistOfficeRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies only the two columns. InitVars then points the copy's fields at
        ''' them, and no office rows come along.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone,istOfficeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOfficeDataTable
        End Function

        ''' <summary>
        ''' Looks both columns up by the names InitClass gave them. A renamed column would leave its
        ''' field Nothing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
        End Sub

        ''' <summary>
        ''' No defaults are set, so a new office row holds DBNull in both columns, and both getters
        ''' throw until values are assigned.
        ''' </summary>
        Private Sub InitClass()
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
        End Sub

        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow,istOfficeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istOfficeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istOfficeRow)
        End Function

        ''' <summary>
        ''' Takes the row out of the table at once, with no Deleted state left behind.
        ''' </summary>
        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istOfficeRow
        Inherits Global.System.Data.DataRow

        Private tableistOffice As istOfficeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub

        ''' <summary>
        ''' Reads through the cached table field. A DBNull value surfaces as StrongTypingException,
        ''' so check Isoffice_TechIdNull on rows that may lack the number.
        ''' </summary>
        Public Property office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistOffice.office_TechIdColumn) = value
            End Set
        End Property

        Public Property office_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistOffice.office_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True on every new office row, because this table sets no default values.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_TechIdColumn)
        End Function

        Public Sub Setoffice_TechIdNull()
            Me(Me.tableistOffice.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_NameColumn)
        End Function

        Public Sub Setoffice_NameNull()
            Me(Me.tableistOffice.office_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Mirrors the office table: user_TechId and user_Name, with no key, no defaults, and no
        ''' relation to istClient.client_user_TechId.
        ''' </summary>
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "istUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property

        Public ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index),istUserRow)
            End Get
        End Property

        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Both values are stored as given. Two rows with the same user_TechId are accepted,
        ''' because nothing here makes that column unique.
        ''' </summary>
        Public Overloads Function AddistUserRow(ByVal user_TechId As Integer, ByVal user_Name As String) As istUserRow
            Dim rowistUserRow As istUserRow = CType(Me.NewRow,istUserRow)
            Dim columnValuesArray() As Object = New Object() {user_TechId, user_Name}
            rowistUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistUserRow)
            Return rowistUserRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function

        Friend Sub InitVars()
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub

        ''' <summary>
        ''' Columns are created in the order user_TechId, user_Name, which is the positional order
        ''' the array in AddistUserRow relies on.
        ''' </summary>
        Private Sub InitClass()
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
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

        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow

        Private tableistUser As istUserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException on a row whose user_TechId was never set, because the
        ''' column starts as DBNull.
        ''' </summary>
        Public Property user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistUser.user_TechIdColumn) = value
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
            Set(ByVal value As String)
                Me(Me.tableistUser.user_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Use this before reading user_TechId on rows whose number may be missing.
        ''' </summary>
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TechIdColumn)
        End Function

        Public Sub Setuser_TechIdNull()
            Me(Me.tableistUser.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NameColumn)
        End Function

        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCountryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' A country table of two columns. Despite its name, country_UniId carries no unique
        ''' constraint or auto-increment, unlike client_UniId in istClient.
        ''' </summary>
        Private columncountry_UniId As Global.System.Data.DataColumn
        Private columncountry_NameHun As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "istCountry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property

        Public ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index),istCountryRow)
            End Get
        End Property

        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The caller supplies country_UniId directly. Repeating a number already in the table is
        ''' accepted, so lookups by number may find more than one row.
        ''' </summary>
        Public Overloads Function AddistCountryRow(ByVal country_UniId As Integer, ByVal country_NameHun As String) As istCountryRow
            Dim rowistCountryRow As istCountryRow = CType(Me.NewRow,istCountryRow)
            Dim columnValuesArray() As Object = New Object() {country_UniId, country_NameHun}
            rowistCountryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCountryRow)
            Return rowistCountryRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone,istCountryDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCountryDataTable
        End Function

        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
        End Sub

        ''' <summary>
        ''' Creates country_UniId and then country_NameHun, giving the positional order
        ''' AddistCountryRow uses. No defaults are set, so new rows start as DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New Global.System.Data.DataColumn("country_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
        End Sub

        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow,istCountryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCountryRow)
        End Function

        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCountryRow
        Inherits Global.System.Data.DataRow

        Private tableistCountry As istCountryDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table,istCountryDataTable)
        End Sub

        Public Property country_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCountry.country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCountry.country_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored text. On a new row that text is DBNull, so the getter throws until a
        ''' name is assigned.
        ''' </summary>
        Public Property country_NameHun() As String
            Get
                Try
                    Return CType(Me(Me.tableistCountry.country_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCountry.country_NameHunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True on a fresh country row, because no default is set for this column.
        ''' </summary>
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_UniIdColumn)
        End Function

        Public Sub Setcountry_UniIdNull()
            Me(Me.tableistCountry.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_NameHunColumn)
        End Function

        Public Sub Setcountry_NameHunNull()
            Me(Me.tableistCountry.country_NameHunColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istClientTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two columns, neither of them constrained. clienttype_UniId is just an Integer here, even
        ''' though istClient stores a number under client_clienttype_UniId.
        ''' </summary>
        Private columnclienttype_UniId As Global.System.Data.DataColumn
        Private columnclienttype_Name As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "istClientType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property clienttype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclienttype_UniId
            End Get
        End Property

        Public ReadOnly Property clienttype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclienttype_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientTypeRow
            Get
                Return CType(Me.Rows(index),istClientTypeRow)
            End Get
        End Property

        Public Overloads Sub AddistClientTypeRow(ByVal row As istClientTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Adds a type row with the number and name as given. Repeated numbers or names are
        ''' accepted.
        ''' </summary>
        Public Overloads Function AddistClientTypeRow(ByVal clienttype_UniId As Integer, ByVal clienttype_Name As String) As istClientTypeRow
            Dim rowistClientTypeRow As istClientTypeRow = CType(Me.NewRow,istClientTypeRow)
            Dim columnValuesArray() As Object = New Object() {clienttype_UniId, clienttype_Name}
            rowistClientTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistClientTypeRow)
            Return rowistClientTypeRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientTypeDataTable = CType(MyBase.Clone,istClientTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientTypeDataTable
        End Function

        Friend Sub InitVars()
            Me.columnclienttype_UniId = MyBase.Columns("clienttype_UniId")
            Me.columnclienttype_Name = MyBase.Columns("clienttype_Name")
        End Sub

        ''' <summary>
        ''' No key and no defaults, so both columns start as DBNull on a new row.
        ''' </summary>
        Private Sub InitClass()
            Me.columnclienttype_UniId = New Global.System.Data.DataColumn("clienttype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclienttype_UniId)
            Me.columnclienttype_Name = New Global.System.Data.DataColumn("clienttype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclienttype_Name)
        End Sub

        Public Function NewistClientTypeRow() As istClientTypeRow
            Return CType(Me.NewRow,istClientTypeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientTypeRow)
        End Function

        Public Sub RemoveistClientTypeRow(ByVal row As istClientTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istClientTypeRow
        Inherits Global.System.Data.DataRow

        Private tableistClientType As istClientTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClientType = CType(Me.Table,istClientTypeDataTable)
        End Sub

        Public Property clienttype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClientType.clienttype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClientType.clienttype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This is the type table's own copy of the name. Changing it here does not change
        ''' istClient.clienttype_Name on any client row.
        ''' </summary>
        Public Property clienttype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistClientType.clienttype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClientType.clienttype_NameColumn) = value
            End Set
        End Property

        Public Function Isclienttype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClientType.clienttype_UniIdColumn)
        End Function

        Public Sub Setclienttype_UniIdNull()
            Me(Me.tableistClientType.clienttype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True on a new type row until a name is assigned.
        ''' </summary>
        Public Function Isclienttype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClientType.clienttype_NameColumn)
        End Function

        Public Sub Setclienttype_NameNull()
            Me(Me.tableistClientType.clienttype_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istClientRefDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Same two column names as istClient's client_TechId and client_Name, but a separate table
        ''' with no key, defaults or link to istClient.
        ''' </summary>
        Private columnclient_TechId As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "istClientRef"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property

        Public ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientRefRow
            Get
                Return CType(Me.Rows(index),istClientRefRow)
            End Get
        End Property

        Public Overloads Sub AddistClientRefRow(ByVal row As istClientRefRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Stores the number and name as given. Unlike istClient, where client_Name defaults to an
        ''' empty string, a row added here only has the values passed in.
        ''' </summary>
        Public Overloads Function AddistClientRefRow(ByVal client_TechId As Integer, ByVal client_Name As String) As istClientRefRow
            Dim rowistClientRefRow As istClientRefRow = CType(Me.NewRow,istClientRefRow)
            Dim columnValuesArray() As Object = New Object() {client_TechId, client_Name}
            rowistClientRefRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistClientRefRow)
            Return rowistClientRefRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientRefDataTable = CType(MyBase.Clone,istClientRefDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientRefDataTable
        End Function

        Friend Sub InitVars()
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
        End Sub

        ''' <summary>
        ''' Builds client_TechId and then client_Name. These are new column objects, distinct from
        ''' istClient's columns of the same names.
        ''' </summary>
        Private Sub InitClass()
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
        End Sub

        Public Function NewistClientRefRow() As istClientRefRow
            Return CType(Me.NewRow,istClientRefRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientRefRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientRefRow)
        End Function

        Public Sub RemoveistClientRefRow(ByVal row As istClientRefRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istClientRefRow
        Inherits Global.System.Data.DataRow

        Private tableistClientRef As istClientRefDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClientRef = CType(Me.Table,istClientRefDataTable)
        End Sub

        ''' <summary>
        ''' Reads this table's own client_TechId column through its cached field. That value has no
        ''' tie to any istClient row, and DBNull makes the getter throw.
        ''' </summary>
        Public Property client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClientRef.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClientRef.client_TechIdColumn) = value
            End Set
        End Property

        Public Property client_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistClientRef.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClientRef.client_NameColumn) = value
            End Set
        End Property

        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistClientRef.client_TechIdColumn)
        End Function

        Public Sub Setclient_TechIdNull()
            Me(Me.tableistClientRef.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True on a new reference row, because no default fills client_Name here.
        ''' </summary>
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClientRef.client_NameColumn)
        End Function

        Public Sub Setclient_NameNull()
            Me(Me.tableistClientRef.client_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DuplicationCheckDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Five columns with no key, defaults or constraints. The ID is a plain Integer that may
        ''' repeat or be DBNull.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnPostCode As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnAddress As Global.System.Data.DataColumn

        ''' <summary>
        ''' Built the same way as the other tables: the name first, then the columns inside
        ''' BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DuplicationCheck"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property

        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DuplicationCheckRow
            Get
                Return CType(Me.Rows(index),DuplicationCheckRow)
            End Get
        End Property

        Public Overloads Sub AddDuplicationCheckRow(ByVal row As DuplicationCheckRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Every value, including ID, is passed in and stored as given. Nothing checks the ID
        ''' against istClient or against other rows here.
        ''' </summary>
        Public Overloads Function AddDuplicationCheckRow(ByVal ID As Integer, ByVal Name As String, ByVal PostCode As String, ByVal City As String, ByVal Address As String) As DuplicationCheckRow
            Dim rowDuplicationCheckRow As DuplicationCheckRow = CType(Me.NewRow,DuplicationCheckRow)
            ' Positional order ID, Name, PostCode, City, Address must match the order in which
            ' InitClass creates the columns.
            Dim columnValuesArray() As Object = New Object() {ID, Name, PostCode, City, Address}
            rowDuplicationCheckRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDuplicationCheckRow)
            Return rowDuplicationCheckRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DuplicationCheckDataTable = CType(MyBase.Clone,DuplicationCheckDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DuplicationCheckDataTable
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnCity = MyBase.Columns("City")
            Me.columnAddress = MyBase.Columns("Address")
        End Sub

        ''' <summary>
        ''' No default values are set, so a new row holds DBNull in all five columns, and each
        ''' getter throws until its value is assigned.
        ''' </summary>
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
        End Sub

        Public Function NewDuplicationCheckRow() As DuplicationCheckRow
            Return CType(Me.NewRow,DuplicationCheckRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DuplicationCheckRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DuplicationCheckRow)
        End Function

        Public Sub RemoveDuplicationCheckRow(ByVal row As DuplicationCheckRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DuplicationCheckRow
        Inherits Global.System.Data.DataRow

        Private tableDuplicationCheck As DuplicationCheckDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDuplicationCheck = CType(Me.Table,DuplicationCheckDataTable)
        End Sub

        ''' <summary>
        ''' An ID read from a row without one throws StrongTypingException; IsIDNull tells whether
        ''' the value is present.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDuplicationCheck.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableDuplicationCheck.IDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the name as stored. Comparisons made through this table's Select or Sort use the
        ''' culture set on the DataSet.
        ''' </summary>
        Public Property Name() As String
            Get
                Try
                    Return CType(Me(Me.tableDuplicationCheck.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDuplicationCheck.NameColumn) = value
            End Set
        End Property

        Public Property PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableDuplicationCheck.PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDuplicationCheck.PostCodeColumn) = value
            End Set
        End Property

        Public Property City() As String
            Get
                Try
                    Return CType(Me(Me.tableDuplicationCheck.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDuplicationCheck.CityColumn) = value
            End Set
        End Property

        Public Property Address() As String
            Get
                Try
                    Return CType(Me(Me.tableDuplicationCheck.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDuplicationCheck.AddressColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True for a fresh row and for any row whose ID was cleared with SetIDNull.
        ''' </summary>
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableDuplicationCheck.IDColumn)
        End Function

        Public Sub SetIDNull()
            Me(Me.tableDuplicationCheck.IDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableDuplicationCheck.NameColumn)
        End Function

        Public Sub SetNameNull()
            Me(Me.tableDuplicationCheck.NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableDuplicationCheck.PostCodeColumn)
        End Function

        Public Sub SetPostCodeNull()
            Me(Me.tableDuplicationCheck.PostCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableDuplicationCheck.CityColumn)
        End Function

        Public Sub SetCityNull()
            Me(Me.tableDuplicationCheck.CityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableDuplicationCheck.AddressColumn)
        End Function

        ''' <summary>
        ''' Clears the address by storing DBNull, after which the Address getter throws until text
        ''' is set again.
        ''' </summary>
        Public Sub SetAddressNull()
            Me(Me.tableDuplicationCheck.AddressColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
