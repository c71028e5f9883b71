Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class PassengerDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Each of the thirteen table fields caches the typed table that InitClass creates and adds to
    ''' Tables. The public properties return these fields directly, so a field and the Tables entry
    ''' of the same name must stay the same object. Clone restores that link through InitVars.
    ''' </summary>
    Private tableistPassenger As istPassengerDataTable
    Private tableistProfile As istProfileDataTable
    Private tableistMister As istMisterDataTable
    Private tableistPrefix As istPrefixDataTable
    Private tableistMedia As istMediaDataTable
    Private tableistProfileType As istProfileTypeDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistUser As istUserDataTable
    Private tableistPassengerRequiredField As istPassengerRequiredFieldDataTable
    Private tableistCity As istCityDataTable
    Private tableistSex As istSexDataTable
    Private tableistInfo As istInfoDataTable
    ''' <summary>
    ''' DuplicationCheck is the one table whose name has no ist prefix. Its Tables key, set in its
    ''' own constructor, is "DuplicationCheck", and InitVars must look it up with exactly that
    ''' string.
    ''' </summary>
    Private tableDuplicationCheck As DuplicationCheckDataTable

    ''' <summary>
    ''' Construction builds the full schema in one pass. InitClass creates and adds all thirteen
    ''' tables, and each table builds its own columns in its constructor. A new PassengerDS is
    ''' therefore ready for filling or row adds as soon as New returns, with every table empty.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit come from ISupportInitialize. Bracketing InitClass with them lets
        ' the DataSet finish any initialization it deferred once all tables are in place, rather
        ' than after each single addition.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The Content visibility tells the Windows Forms designer to serialize the contents of the
    ''' table rather than assign the property. The property is read-only, so it could not be
    ''' assigned anyway.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPassenger() As istPassengerDataTable
        Get
            ' Returns the cached field rather than looking in Tables by name. After Clone, this is
            ' the clone's own table only because Clone calls InitVars, which rebinds the field.
            Return Me.tableistPassenger
        End Get
    End Property

    ''' <summary>
    ''' Profile rows have four typed columns plus a profiletype_Name column that the table's
    ''' InitClass adds without a field or typed property.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProfile() As istProfileDataTable
        Get
            ' Uses the same cached-field pattern as istPassenger. On an instance built by New the
            ' value is never Nothing, since InitClass always assigns it.
            Return Me.tableistProfile
        End Get
    End Property

    ''' <summary>
    ''' Pairs of mist_UniId and mist_Name. InitClass of the DataSet adds no relation, so a
    ''' passenger's pass_Mister_UniId is not checked against this table.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istMister() As istMisterDataTable
        Get
            Return Me.tableistMister
        End Get
    End Property

    ''' <summary>
    ''' Pairs of prefix_UniId and prefix_Name. Like the other two-column tables, it has no primary
    ''' key, so duplicate ids are accepted.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPrefix() As istPrefixDataTable
        Get
            Return Me.tableistPrefix
        End Get
    End Property

    ''' <summary>
    ''' Pairs of media_UniId and media_Name. No constraint ties them to the pass_Media_UniId column
    ''' of the passenger table.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istMedia() As istMediaDataTable
        Get
            Return Me.tableistMedia
        End Get
    End Property

    ''' <summary>
    ''' Pairs of profiletype_UniId and profiletype_Name. The name column shares its name with the
    ''' extra column of istProfile, but nothing in this class copies values between them.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProfileType() As istProfileTypeDataTable
        Get
            Return Me.tableistProfileType
        End Get
    End Property

    ''' <summary>
    ''' Pairs of office_TechId and office_Name. pass_Office_TechId can hold the same numbers, but no
    ''' relation enforces a match.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    ''' <summary>
    ''' Pairs of user_TechId and user_Name, the same shape as istOffice. pass_User_TechId is not
    ''' checked against it.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    ''' <summary>
    ''' Each entry has four columns: an integer id, a Boolean active flag, a name and a Boolean
    ''' value.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPassengerRequiredField() As istPassengerRequiredFieldDataTable
        Get
            Return Me.tableistPassengerRequiredField
        End Get
    End Property

    ''' <summary>
    ''' At five columns this is the widest of the id-and-name tables: it adds a post code and two
    ''' more integer ids.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCity() As istCityDataTable
        Get
            Return Me.tableistCity
        End Get
    End Property

    ''' <summary>
    ''' Pairs of sex_UniId and sex_Name. The integer pass_Sex column is not checked against it.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istSex() As istSexDataTable
        Get
            Return Me.tableistSex
        End Get
    End Property

    ''' <summary>
    ''' Six columns: res_UniId, res_Number, res_BookingDate, prog_Name, the Decimal res_Price and
    ''' curr_Name. It has no key and no relation to the passenger table.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istInfo() As istInfoDataTable
        Get
            Return Me.tableistInfo
        End Get
    End Property

    ''' <summary>
    ''' Five columns: ID, Name, PostCode, City and Address, all text except the integer ID. The
    ''' table has no key, so the same ID can appear in several rows.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuplicationCheck() As DuplicationCheckDataTable
        Get
            Return Me.tableDuplicationCheck
        End Get
    End Property

    ''' <summary>
    ''' Clone copies the schema of every table but none of the rows. The base call produces a
    ''' PassengerDS whose tables are new copies. InitVars then points the typed fields at those
    ''' copies, so the clone's properties do not return tables that are not part of the clone.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because the base DataSet.Clone creates an instance of the runtime type,
        ' here PassengerDS.
        Dim cln As PassengerDS = CType(MyBase.Clone,PassengerDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' InitVars rebinds each table field by looking its name up in Tables, then has each table it
    ''' found rebind its own column fields. It is Friend so that Clone, and other code in the same
    ''' assembly, can call it.
    ''' </summary>
    Friend Sub InitVars()
        ' The string indexer of Tables returns Nothing for a name it does not hold, so CType
        ' yields Nothing rather than throwing. A table of that name but of another class would
        ' make CType throw InvalidCastException.
        Me.tableistPassenger = CType(MyBase.Tables("istPassenger"),istPassengerDataTable)
        ' Skipping the nested InitVars for an absent table stops a partial schema from throwing
        ' here. The property for that table then returns Nothing.
        If (Not (Me.tableistPassenger) Is Nothing) Then
            Me.tableistPassenger.InitVars
        End If
        ' Each following pair repeats the lookup for the next table. The order does not matter,
        ' because every lookup is by name, not by index.
        Me.tableistProfile = CType(MyBase.Tables("istProfile"),istProfileDataTable)
        If (Not (Me.tableistProfile) Is Nothing) Then
            Me.tableistProfile.InitVars
        End If
        Me.tableistMister = CType(MyBase.Tables("istMister"),istMisterDataTable)
        If (Not (Me.tableistMister) Is Nothing) Then
            Me.tableistMister.InitVars
        End If
        Me.tableistPrefix = CType(MyBase.Tables("istPrefix"),istPrefixDataTable)
        If (Not (Me.tableistPrefix) Is Nothing) Then
            Me.tableistPrefix.InitVars
        End If
        Me.tableistMedia = CType(MyBase.Tables("istMedia"),istMediaDataTable)
        If (Not (Me.tableistMedia) Is Nothing) Then
            Me.tableistMedia.InitVars
        End If
        Me.tableistProfileType = CType(MyBase.Tables("istProfileType"),istProfileTypeDataTable)
        If (Not (Me.tableistProfileType) Is Nothing) Then
            Me.tableistProfileType.InitVars
        End If
        ' Offices and users follow the same pattern. Their tables have only two columns each, so
        ' their own InitVars rebinds two fields.
        Me.tableistOffice = CType(MyBase.Tables("istOffice"),istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars
        End If
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        Me.tableistPassengerRequiredField = CType(MyBase.Tables("istPassengerRequiredField"),istPassengerRequiredFieldDataTable)
        If (Not (Me.tableistPassengerRequiredField) Is Nothing) Then
            Me.tableistPassengerRequiredField.InitVars
        End If
        Me.tableistCity = CType(MyBase.Tables("istCity"),istCityDataTable)
        If (Not (Me.tableistCity) Is Nothing) Then
            Me.tableistCity.InitVars
        End If
        Me.tableistSex = CType(MyBase.Tables("istSex"),istSexDataTable)
        If (Not (Me.tableistSex) Is Nothing) Then
            Me.tableistSex.InitVars
        End If
        Me.tableistInfo = CType(MyBase.Tables("istInfo"),istInfoDataTable)
        If (Not (Me.tableistInfo) Is Nothing) Then
            Me.tableistInfo.InitVars
        End If
        ' A table added to InitClass also needs a matching lookup here. Without one, after Clone
        ' its property can return a table that is not in the clone's Tables.
        Me.tableDuplicationCheck = CType(MyBase.Tables("DuplicationCheck"),DuplicationCheckDataTable)
        If (Not (Me.tableDuplicationCheck) Is Nothing) Then
            Me.tableDuplicationCheck.InitVars
        End If
    End Sub

    ''' <summary>
    ''' InitClass sets the DataSet-level settings, then creates the tables one by one, adding each
    ''' to Tables right after it is built. The add order fixes each table's index in Tables, from
    ''' istPassenger at 0 to DuplicationCheck at 12.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written as XML.
        Me.DataSetName = "PassengerDS"
        ' An empty Prefix writes the XML elements without a namespace prefix.
        Me.Prefix = ""
        ' WriteXml and GetXmlSchema use this value as the XML namespace of the set and its tables.
        Me.Namespace = "http://www.tempuri.org/PassengerDS.xsd"
        ' Tables added here take this Hungarian culture as their Locale. It governs string
        ' comparison in sorting, Select filters and unique checks, so text order and case rules
        ' are the same on every machine whatever its own culture.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With EnforceConstraints on, a change that breaks a constraint, such as a second row with
        ' the same pass_UniId, throws ConstraintException at the moment it is made.
        Me.EnforceConstraints = true
        ' Each table constructor builds its own columns before the table joins the set, so the
        ' table arrives in Tables complete.
        Me.tableistPassenger = New istPassengerDataTable
        ' Adding to MyBase.Tables sets the table's DataSet and makes it reachable under its
        ' TableName. A second table with the same name would throw DuplicateNameException.
        MyBase.Tables.Add(Me.tableistPassenger)
        Me.tableistProfile = New istProfileDataTable
        MyBase.Tables.Add(Me.tableistProfile)
        Me.tableistMister = New istMisterDataTable
        MyBase.Tables.Add(Me.tableistMister)
        Me.tableistPrefix = New istPrefixDataTable
        MyBase.Tables.Add(Me.tableistPrefix)
        Me.tableistMedia = New istMediaDataTable
        MyBase.Tables.Add(Me.tableistMedia)
        Me.tableistProfileType = New istProfileTypeDataTable
        MyBase.Tables.Add(Me.tableistProfileType)
        Me.tableistOffice = New istOfficeDataTable
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistUser = New istUserDataTable
        MyBase.Tables.Add(Me.tableistUser)
        ' Like every other table here, the required-field table is added without relations, so its
        ' rows stand on their own.
        Me.tableistPassengerRequiredField = New istPassengerRequiredFieldDataTable
        MyBase.Tables.Add(Me.tableistPassengerRequiredField)
        Me.tableistCity = New istCityDataTable
        MyBase.Tables.Add(Me.tableistCity)
        Me.tableistSex = New istSexDataTable
        MyBase.Tables.Add(Me.tableistSex)
        Me.tableistInfo = New istInfoDataTable
        MyBase.Tables.Add(Me.tableistInfo)
        ' DuplicationCheck is added last, so it sits at index 12 of Tables.
        Me.tableDuplicationCheck = New DuplicationCheckDataTable
        MyBase.Tables.Add(Me.tableDuplicationCheck)
    End Sub

    Partial Public Class istPassengerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The column fields are filled in InitClass and rebound by name in InitVars. Every typed
        ''' accessor of istPassengerRow reaches its column through the matching property below, so a
        ''' field left Nothing makes those accessors fail.
        ''' </summary>
        Private columnpass_UniId As Global.System.Data.DataColumn
        Private columnpass_TechId As Global.System.Data.DataColumn
        Private columnpass_SysActive As Global.System.Data.DataColumn
        Private columnpass_Office_TechId As Global.System.Data.DataColumn
        Private columnpass_User_TechId As Global.System.Data.DataColumn
        Private columnpass_Code As Global.System.Data.DataColumn
        Private columnpass_FirstName As Global.System.Data.DataColumn
        Private columnpass_LastName As Global.System.Data.DataColumn
        Private columnpass_MotherName As Global.System.Data.DataColumn
        Private columnpass_Name As Global.System.Data.DataColumn
        Private columnpass_CompressedName As Global.System.Data.DataColumn
        Private columnpass_CertNumber As Global.System.Data.DataColumn
        Private columnpass_CertFillOutDate As Global.System.Data.DataColumn
        Private columnpass_CertExpDate As Global.System.Data.DataColumn
        Private columnpass_Comment As Global.System.Data.DataColumn
        Private columnpass_DateOfBirth As Global.System.Data.DataColumn
        Private columnpass_Etiquette As Global.System.Data.DataColumn
        Private columnpass_Date As Global.System.Data.DataColumn
        Private columnpass_Sex As Global.System.Data.DataColumn
        Private columnpass_Mister_UniId As Global.System.Data.DataColumn
        Private columnpass_MembershipCard As Global.System.Data.DataColumn
        Private columnpass_Media_UniId As Global.System.Data.DataColumn
        Private columnpass_Child As Global.System.Data.DataColumn
        Private columnpass_Banned As Global.System.Data.DataColumn
        Private columnpass_FirstTripDate As Global.System.Data.DataColumn
        Private columnpass_LastTripDate As Global.System.Data.DataColumn
        Private columnpass_TripCount As Global.System.Data.DataColumn
        Private columnpass_Client_TechId As Global.System.Data.DataColumn
        Private columnpass_Price As Global.System.Data.DataColumn
        Private columnpass_prefix_UniId As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table sets its own name before building columns. "istPassenger" is the key that
        ''' PassengerDS.InitVars looks up, so the two strings must match.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPassenger"
            ' BeginInit and EndInit bracket InitClass, so the table completes its initialization
            ' only once all columns and the key constraint exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' The primary-key column. InitClass makes it the key through Constraint1, and
        ''' FindBypass_UniId searches it.
        ''' </summary>
        Public ReadOnly Property pass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_UniId
            End Get
        End Property

        ''' <summary>
        ''' The remaining column properties each return the cached DataColumn. Using them instead of
        ''' column names or indexes keeps callers tied to the column object, not to its position.
        ''' </summary>
        Public ReadOnly Property pass_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_TechId
            End Get
        End Property

        Public ReadOnly Property pass_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_SysActive
            End Get
        End Property

        Public ReadOnly Property pass_Office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Office_TechId
            End Get
        End Property

        Public ReadOnly Property pass_User_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_User_TechId
            End Get
        End Property

        Public ReadOnly Property pass_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Code
            End Get
        End Property

        Public ReadOnly Property pass_FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_FirstName
            End Get
        End Property

        Public ReadOnly Property pass_LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_LastName
            End Get
        End Property

        Public ReadOnly Property pass_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_MotherName
            End Get
        End Property

        Public ReadOnly Property pass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Name
            End Get
        End Property

        Public ReadOnly Property pass_CompressedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CompressedName
            End Get
        End Property

        Public ReadOnly Property pass_CertNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CertNumber
            End Get
        End Property

        Public ReadOnly Property pass_CertFillOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CertFillOutDate
            End Get
        End Property

        Public ReadOnly Property pass_CertExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CertExpDate
            End Get
        End Property

        Public ReadOnly Property pass_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Comment
            End Get
        End Property

        Public ReadOnly Property pass_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_DateOfBirth
            End Get
        End Property

        Public ReadOnly Property pass_EtiquetteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Etiquette
            End Get
        End Property

        Public ReadOnly Property pass_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Date
            End Get
        End Property

        Public ReadOnly Property pass_SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Sex
            End Get
        End Property

        Public ReadOnly Property pass_Mister_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Mister_UniId
            End Get
        End Property

        Public ReadOnly Property pass_MembershipCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_MembershipCard
            End Get
        End Property

        Public ReadOnly Property pass_Media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Media_UniId
            End Get
        End Property

        Public ReadOnly Property pass_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Child
            End Get
        End Property

        Public ReadOnly Property pass_BannedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Banned
            End Get
        End Property

        Public ReadOnly Property pass_FirstTripDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_FirstTripDate
            End Get
        End Property

        Public ReadOnly Property pass_LastTripDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_LastTripDate
            End Get
        End Property

        Public ReadOnly Property pass_TripCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_TripCount
            End Get
        End Property

        ''' <summary>
        ''' pass_Client_TechId is a different column from pass_client_TechId_Transfered. That column
        ''' has no property here and can be reached only by its name.
        ''' </summary>
        Public ReadOnly Property pass_Client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Client_TechId
            End Get
        End Property

        Public ReadOnly Property pass_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Price
            End Get
        End Property

        Public ReadOnly Property pass_prefix_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_prefix_UniId
            End Get
        End Property

        Public ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property

        ''' <summary>
        ''' Count is Rows.Count, which includes rows marked Deleted until AcceptChanges removes
        ''' them. It can therefore exceed the number of passengers still in use.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is the row's position in Rows, not its pass_UniId. An index outside 0 to Count
        ''' minus 1 throws IndexOutOfRangeException, and a row marked Deleted is still returned.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPassengerRow
            Get
                Return CType(Me.Rows(index),istPassengerRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must be a detached row made by this table, usually by NewistPassengerRow. A row
        ''' that already belongs to a table throws ArgumentException, and a duplicate pass_UniId
        ''' throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistPassengerRow(ByVal row As istPassengerRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Every parameter is a plain value or string, so this overload cannot leave a date or
        ''' number column DBNull. For a passenger with, say, no date of birth, make the row with
        ''' NewistPassengerRow, set only the known properties, and add it with the row overload.
        ''' </summary>
        Public Overloads Function AddistPassengerRow(ByVal pass_TechId As Integer, ByVal pass_SysActive As Boolean, ByVal pass_Office_TechId As Integer, ByVal pass_User_TechId As Integer, ByVal pass_Code As String, ByVal pass_FirstName As String, ByVal pass_LastName As String, ByVal pass_MotherName As String, ByVal pass_Name As String, ByVal pass_CompressedName As String, ByVal pass_CertNumber As String, ByVal pass_CertFillOutDate As Date, ByVal pass_CertExpDate As Date, ByVal pass_Comment As String, ByVal pass_DateOfBirth As Date, ByVal pass_Etiquette As String, ByVal pass_Date As Date, ByVal pass_Sex As Integer, ByVal pass_Mister_UniId As Integer, ByVal pass_MembershipCard As String, ByVal pass_Media_UniId As Integer, ByVal pass_Child As Boolean, ByVal pass_Banned As Boolean, ByVal pass_FirstTripDate As Date, ByVal pass_LastTripDate As Date, ByVal pass_TripCount As Integer, ByVal pass_Client_TechId As Integer, ByVal pass_Price As Decimal, ByVal pass_prefix_UniId As Integer, ByVal client_Name As String) As istPassengerRow
            ' NewRow calls NewRowFromBuilder, so the cast holds. The new row already carries the
            ' column defaults and the next negative pass_UniId.
            Dim rowistPassengerRow As istPassengerRow = CType(Me.NewRow,istPassengerRow)
            ' The array fills the row's columns by ordinal position, starting at 0. Nothing in the
            ' first slot means no value is given for pass_UniId, so it keeps the auto-increment
            ' number that NewRow assigned.
            Dim columnValuesArray() As Object = New Object() {Nothing, pass_TechId, pass_SysActive, pass_Office_TechId, pass_User_TechId, pass_Code, pass_FirstName, pass_LastName, pass_MotherName, pass_Name, pass_CompressedName, pass_CertNumber, pass_CertFillOutDate, pass_CertExpDate, pass_Comment, pass_DateOfBirth, pass_Etiquette, pass_Date, pass_Sex, pass_Mister_UniId, pass_MembershipCard, pass_Media_UniId, pass_Child, pass_Banned, pass_FirstTripDate, pass_LastTripDate, pass_TripCount, pass_Client_TechId, pass_Price, pass_prefix_UniId, client_Name}
            ' Setting ItemArray converts each value to its column type. A value that cannot be
            ' converted throws ArgumentException before the row is added, so the table is left
            ' unchanged.
            rowistPassengerRow.ItemArray = columnValuesArray
            ' Rows.Add attaches the row with RowState Added and checks Constraint1. A duplicate
            ' key throws ConstraintException, and the row stays detached.
            Me.Rows.Add(rowistPassengerRow)
            ' The returned row is the attached one, so later changes through its properties count
            ' as edits of an Added row.
            Return rowistPassengerRow
        End Function

        ''' <summary>
        ''' Rows.Find looks up the primary key that Constraint1 set and returns Nothing when no row
        ''' has that key. For example, in a new table two added rows get -1 and -2, and
        ''' FindBypass_UniId(-2) returns the second row.
        ''' </summary>
        Public Function FindBypass_UniId(ByVal pass_UniId As Integer) As istPassengerRow
            Return CType(Me.Rows.Find(New Object() {pass_UniId}),istPassengerRow)
        End Function

        ''' <summary>
        ''' Enumeration yields the rows as Object, in Rows order, so For Each callers cast each one
        ''' to istPassengerRow. Adding or removing rows during the loop throws
        ''' InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Clone copies columns, defaults and constraints but no rows. InitVars then points the
        ''' column fields at the copy's columns, so the copy's properties do not hand out the
        ''' original's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPassengerDataTable = CType(MyBase.Clone,istPassengerDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base Clone and Copy create the new table through this override, which is why the
        ''' CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPassengerDataTable
        End Function

        ''' <summary>
        ''' InitVars finds each column by name; a name missing from Columns leaves its field
        ''' Nothing. pass_client_TechId_Transfered has no field, so it is not listed.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpass_UniId = MyBase.Columns("pass_UniId")
            Me.columnpass_TechId = MyBase.Columns("pass_TechId")
            Me.columnpass_SysActive = MyBase.Columns("pass_SysActive")
            Me.columnpass_Office_TechId = MyBase.Columns("pass_Office_TechId")
            Me.columnpass_User_TechId = MyBase.Columns("pass_User_TechId")
            Me.columnpass_Code = MyBase.Columns("pass_Code")
            Me.columnpass_FirstName = MyBase.Columns("pass_FirstName")
            Me.columnpass_LastName = MyBase.Columns("pass_LastName")
            Me.columnpass_MotherName = MyBase.Columns("pass_MotherName")
            Me.columnpass_Name = MyBase.Columns("pass_Name")
            Me.columnpass_CompressedName = MyBase.Columns("pass_CompressedName")
            Me.columnpass_CertNumber = MyBase.Columns("pass_CertNumber")
            Me.columnpass_CertFillOutDate = MyBase.Columns("pass_CertFillOutDate")
            Me.columnpass_CertExpDate = MyBase.Columns("pass_CertExpDate")
            Me.columnpass_Comment = MyBase.Columns("pass_Comment")
            Me.columnpass_DateOfBirth = MyBase.Columns("pass_DateOfBirth")
            Me.columnpass_Etiquette = MyBase.Columns("pass_Etiquette")
            Me.columnpass_Date = MyBase.Columns("pass_Date")
            Me.columnpass_Sex = MyBase.Columns("pass_Sex")
            Me.columnpass_Mister_UniId = MyBase.Columns("pass_Mister_UniId")
            Me.columnpass_MembershipCard = MyBase.Columns("pass_MembershipCard")
            Me.columnpass_Media_UniId = MyBase.Columns("pass_Media_UniId")
            Me.columnpass_Child = MyBase.Columns("pass_Child")
            Me.columnpass_Banned = MyBase.Columns("pass_Banned")
            Me.columnpass_FirstTripDate = MyBase.Columns("pass_FirstTripDate")
            Me.columnpass_LastTripDate = MyBase.Columns("pass_LastTripDate")
            Me.columnpass_TripCount = MyBase.Columns("pass_TripCount")
            Me.columnpass_Client_TechId = MyBase.Columns("pass_Client_TechId")
            Me.columnpass_Price = MyBase.Columns("pass_Price")
            Me.columnpass_prefix_UniId = MyBase.Columns("pass_prefix_UniId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
        End Sub

        ''' <summary>
        ''' InitClass adds 32 columns, with ordinals 0 to 31 in the order written here, then the key
        ''' constraint, the auto-increment settings and the defaults.
        ''' </summary>
        Private Sub InitClass()
            ' Each column takes Nothing as its expression, so it stores values instead of
            ' computing them. MappingType.Element writes the column as a child element in XML.
            Me.columnpass_UniId = New Global.System.Data.DataColumn("pass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_UniId)
            Me.columnpass_TechId = New Global.System.Data.DataColumn("pass_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_TechId)
            ' pass_SysActive gets its True default at the end of InitClass, after all columns
            ' exist.
            Me.columnpass_SysActive = New Global.System.Data.DataColumn("pass_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_SysActive)
            Me.columnpass_Office_TechId = New Global.System.Data.DataColumn("pass_Office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Office_TechId)
            Me.columnpass_User_TechId = New Global.System.Data.DataColumn("pass_User_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_User_TechId)
            Me.columnpass_Code = New Global.System.Data.DataColumn("pass_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Code)
            Me.columnpass_FirstName = New Global.System.Data.DataColumn("pass_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_FirstName)
            Me.columnpass_LastName = New Global.System.Data.DataColumn("pass_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_LastName)
            Me.columnpass_MotherName = New Global.System.Data.DataColumn("pass_MotherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_MotherName)
            Me.columnpass_Name = New Global.System.Data.DataColumn("pass_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Name)
            Me.columnpass_CompressedName = New Global.System.Data.DataColumn("pass_CompressedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_CompressedName)
            Me.columnpass_CertNumber = New Global.System.Data.DataColumn("pass_CertNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_CertNumber)
            ' The date columns hold DateTime values and have no default, so a row made by
            ' NewistPassengerRow leaves them DBNull until they are set.
            Me.columnpass_CertFillOutDate = New Global.System.Data.DataColumn("pass_CertFillOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_CertFillOutDate)
            Me.columnpass_CertExpDate = New Global.System.Data.DataColumn("pass_CertExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_CertExpDate)
            Me.columnpass_Comment = New Global.System.Data.DataColumn("pass_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Comment)
            Me.columnpass_DateOfBirth = New Global.System.Data.DataColumn("pass_DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_DateOfBirth)
            Me.columnpass_Etiquette = New Global.System.Data.DataColumn("pass_Etiquette", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' With this default, a row made by NewistPassengerRow starts with False in
            ' pass_Etiquette instead of DBNull.
            Me.columnpass_Etiquette.DefaultValue = False
            MyBase.Columns.Add(Me.columnpass_Etiquette)
            ' The customer the passenger was moved into (0 while not moved).
            Dim Transfered As New Global.System.Data.DataColumn("pass_client_TechId_Transfered", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' The 0 default is written into each new row at NewRow, so the column is DBNull only
            ' if it is set so explicitly or loaded that way.
            Transfered.DefaultValue = 0
            ' No field or typed property refers to this column, and InitVars does not rebind it,
            ' so code reaches it by its name. Counted by position it is ordinal 17, between
            ' pass_Etiquette and pass_Date.
            MyBase.Columns.Add(Transfered)
            Me.columnpass_Date = New Global.System.Data.DataColumn("pass_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Date)
            Me.columnpass_Sex = New Global.System.Data.DataColumn("pass_Sex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Sex)
            Me.columnpass_Mister_UniId = New Global.System.Data.DataColumn("pass_Mister_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Mister_UniId)
            Me.columnpass_MembershipCard = New Global.System.Data.DataColumn("pass_MembershipCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_MembershipCard)
            Me.columnpass_Media_UniId = New Global.System.Data.DataColumn("pass_Media_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Media_UniId)
            Me.columnpass_Child = New Global.System.Data.DataColumn("pass_Child", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Child)
            Me.columnpass_Banned = New Global.System.Data.DataColumn("pass_Banned", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Banned)
            Me.columnpass_FirstTripDate = New Global.System.Data.DataColumn("pass_FirstTripDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_FirstTripDate)
            Me.columnpass_LastTripDate = New Global.System.Data.DataColumn("pass_LastTripDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_LastTripDate)
            Me.columnpass_TripCount = New Global.System.Data.DataColumn("pass_TripCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_TripCount)
            Me.columnpass_Client_TechId = New Global.System.Data.DataColumn("pass_Client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Client_TechId)
            ' pass_Price uses Decimal, so amounts are kept exactly in base ten without binary
            ' rounding.
            Me.columnpass_Price = New Global.System.Data.DataColumn("pass_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_Price)
            Me.columnpass_prefix_UniId = New Global.System.Data.DataColumn("pass_prefix_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpass_prefix_UniId)
            ' client_Name is added last, at ordinal 31.
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            ' The third argument, True, makes Constraint1 the table's primary key on pass_UniId.
            ' Rows.Find in FindBypass_UniId depends on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpass_UniId}, true))
            ' With seed -1 and step -1, rows made in this table are numbered -1, -2, -3 and so on.
            ' Locally created keys therefore stay below zero and cannot match a zero or positive
            ' key already held in the table.
            Me.columnpass_UniId.AutoIncrement = true
            Me.columnpass_UniId.AutoIncrementSeed = -1
            Me.columnpass_UniId.AutoIncrementStep = -1
            ' Because the key can never be DBNull, the pass_UniId getter needs no DBNull handling.
            Me.columnpass_UniId.AllowDBNull = false
            Me.columnpass_UniId.Unique = true
            ' A new passenger is active (the screen lists the active ones) and has no flags set.
            Me.columnpass_SysActive.DefaultValue = True
            Me.columnpass_Child.DefaultValue = False
            Me.columnpass_Banned.DefaultValue = False
        End Sub

        ''' <summary>
        ''' Returns a detached row with the defaults filled in. The row takes an auto-increment
        ''' number even if it is never added, so if a row made at -1 is discarded, the next one gets
        ''' -2.
        ''' </summary>
        Public Function NewistPassengerRow() As istPassengerRow
            Return CType(Me.NewRow,istPassengerRow)
        End Function

        ''' <summary>
        ''' NewRow and the table's own loading code create rows through this override, so every row
        ''' in the table is an istPassengerRow and casts to it succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPassengerRow(builder)
        End Function

        ''' <summary>
        ''' The framework asks for this type when it builds row arrays, so the array returned by
        ''' Select can be cast to istPassengerRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPassengerRow)
        End Function

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so the removal
        ''' leaves no change record behind. To record a deletion, call Delete on the row instead.
        ''' </summary>
        Public Sub RemoveistPassengerRow(ByVal row As istPassengerRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPassengerRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cast once in the constructor. Every property gets its DataColumn from
        ''' it, so a row always works with the columns of the table that made it.
        ''' </summary>
        Private tableistPassenger As istPassengerDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows, since this constructor is Friend and
        ''' needs a DataRowBuilder. Me.Table is already set when MyBase.New returns, which the cast
        ''' relies on.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPassenger = CType(Me.Table,istPassengerDataTable)
        End Sub

        ''' <summary>
        ''' The getter has no DBNull handling because the column disallows DBNull. Setting a value
        ''' already used by another row throws ConstraintException once the row is attached.
        ''' </summary>
        Public Property pass_UniId() As Integer
            Get
                Return CType(Me(Me.tableistPassenger.pass_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPassenger.pass_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each nullable getter casts the stored value. DBNull cannot be cast, so the
        ''' InvalidCastException is rethrown as StrongTypingException with the original exception
        ''' inside. Call Ispass_TechIdNull first when the column may be empty.
        ''' </summary>
        Public Property pass_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message names DBNull as the only cause, because the column's type fixes
                    ' what else can be stored in it.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The setter stores the value through the row indexer. The indexer checks the
                ' type, raises the column-change events and, for an attached Unchanged row, moves
                ' it to Modified.
                Me(Me.tableistPassenger.pass_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' pass_SysActive starts True on new rows, so this getter throws only after
        ''' Setpass_SysActiveNull or after a load that stored DBNull.
        ''' </summary>
        Public Property pass_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistPassenger.pass_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Office and user ids are plain integers here; nothing in this class checks them against
        ''' istOffice or istUser.
        ''' </summary>
        Public Property pass_Office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_Office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPassenger.pass_Office_TechIdColumn) = value
            End Set
        End Property

        Public Property pass_User_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_User_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPassenger.pass_User_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String getters also throw on DBNull. An empty string is a stored value and is returned,
        ''' which is different from DBNull.
        ''' </summary>
        Public Property pass_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.pass_CodeColumn) = value
            End Set
        End Property

        Public Property pass_FirstName() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.pass_FirstNameColumn) = value
            End Set
        End Property

        Public Property pass_LastName() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.pass_LastNameColumn) = value
            End Set
        End Property

        Public Property pass_MotherName() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_MotherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.pass_MotherNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' pass_Name is its own stored column; nothing in this class builds it from the first and
        ''' last names.
        ''' </summary>
        Public Property pass_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.pass_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' pass_CompressedName is also stored exactly as given; nothing here derives it from
        ''' pass_Name.
        ''' </summary>
        Public Property pass_CompressedName() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_CompressedNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.pass_CompressedNameColumn) = value
            End Set
        End Property

        Public Property pass_CertNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_CertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.pass_CertNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getters return the stored DateTime with its time part. A certificate date that was
        ''' never set throws StrongTypingException, so test Ispass_CertFillOutDateNull first.
        ''' </summary>
        Public Property pass_CertFillOutDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_CertFillOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistPassenger.pass_CertFillOutDateColumn) = value
            End Set
        End Property

        Public Property pass_CertExpDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_CertExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistPassenger.pass_CertExpDateColumn) = value
            End Set
        End Property

        Public Property pass_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.pass_CommentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date of birth follows the same rule. A row made with NewistPassengerRow has it DBNull
        ''' until it is set.
        ''' </summary>
        Public Property pass_DateOfBirth() As Date
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistPassenger.pass_DateOfBirthColumn) = value
            End Set
        End Property

        Public Property pass_Etiquette() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_EtiquetteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.pass_EtiquetteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' pass_Date is found through its own column object, not by ordinal, so the extra column in
        ''' front of it does not change what this property reads.
        ''' </summary>
        Public Property pass_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistPassenger.pass_DateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' pass_Sex is an integer column. No relation checks it against sex_UniId.
        ''' </summary>
        Public Property pass_Sex() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_SexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPassenger.pass_SexColumn) = value
            End Set
        End Property

        Public Property pass_Mister_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_Mister_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPassenger.pass_Mister_UniIdColumn) = value
            End Set
        End Property

        Public Property pass_MembershipCard() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_MembershipCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.pass_MembershipCardColumn) = value
            End Set
        End Property

        Public Property pass_Media_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_Media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPassenger.pass_Media_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' pass_Child and pass_Banned start False on new rows, so their getters throw only after an
        ''' explicit null or a loaded DBNull.
        ''' </summary>
        Public Property pass_Child() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_ChildColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistPassenger.pass_ChildColumn) = value
            End Set
        End Property

        Public Property pass_Banned() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_BannedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistPassenger.pass_BannedColumn) = value
            End Set
        End Property

        Public Property pass_FirstTripDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_FirstTripDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistPassenger.pass_FirstTripDateColumn) = value
            End Set
        End Property

        Public Property pass_LastTripDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_LastTripDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistPassenger.pass_LastTripDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' pass_TripCount is stored as given. Nothing in this class counts trips or keeps the count
        ''' in step with the trip dates.
        ''' </summary>
        Public Property pass_TripCount() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_TripCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPassenger.pass_TripCountColumn) = value
            End Set
        End Property

        Public Property pass_Client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_Client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPassenger.pass_Client_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No rounding happens here: the Decimal comes back exactly as stored.
        ''' </summary>
        Public Property pass_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistPassenger.pass_PriceColumn) = value
            End Set
        End Property

        Public Property pass_prefix_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.pass_prefix_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPassenger.pass_prefix_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' client_Name is stored like any other column; nothing in this class fills it from
        ''' pass_Client_TechId.
        ''' </summary>
        Public Property client_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassenger.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassenger.client_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null function asks the row whether the column holds DBNull. That is the test
        ''' the matching getter needs before it is read.
        ''' </summary>
        Public Function Ispass_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_TechIdColumn)
        End Function

        ''' <summary>
        ''' Assigning Convert.DBNull, which is DBNull.Value, empties the column. The matching getter
        ''' then throws until a value is set again.
        ''' </summary>
        Public Sub Setpass_TechIdNull()
            Me(Me.tableistPassenger.pass_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_SysActiveColumn)
        End Function

        ''' <summary>
        ''' pass_SysActive can be emptied this way even though new rows default to True.
        ''' </summary>
        Public Sub Setpass_SysActiveNull()
            Me(Me.tableistPassenger.pass_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_Office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_Office_TechIdColumn)
        End Function

        Public Sub Setpass_Office_TechIdNull()
            Me(Me.tableistPassenger.pass_Office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_User_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_User_TechIdColumn)
        End Function

        Public Sub Setpass_User_TechIdNull()
            Me(Me.tableistPassenger.pass_User_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_CodeColumn)
        End Function

        Public Sub Setpass_CodeNull()
            Me(Me.tableistPassenger.pass_CodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_FirstNameNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_FirstNameColumn)
        End Function

        Public Sub Setpass_FirstNameNull()
            Me(Me.tableistPassenger.pass_FirstNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_LastNameNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_LastNameColumn)
        End Function

        Public Sub Setpass_LastNameNull()
            Me(Me.tableistPassenger.pass_LastNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_MotherNameColumn)
        End Function

        Public Sub Setpass_MotherNameNull()
            Me(Me.tableistPassenger.pass_MotherNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_NameColumn)
        End Function

        Public Sub Setpass_NameNull()
            Me(Me.tableistPassenger.pass_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_CompressedNameNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_CompressedNameColumn)
        End Function

        Public Sub Setpass_CompressedNameNull()
            Me(Me.tableistPassenger.pass_CompressedNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_CertNumberNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_CertNumberColumn)
        End Function

        Public Sub Setpass_CertNumberNull()
            Me(Me.tableistPassenger.pass_CertNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_CertFillOutDateNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_CertFillOutDateColumn)
        End Function

        Public Sub Setpass_CertFillOutDateNull()
            Me(Me.tableistPassenger.pass_CertFillOutDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_CertExpDateNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_CertExpDateColumn)
        End Function

        Public Sub Setpass_CertExpDateNull()
            Me(Me.tableistPassenger.pass_CertExpDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_CommentColumn)
        End Function

        Public Sub Setpass_CommentNull()
            Me(Me.tableistPassenger.pass_CommentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_DateOfBirthColumn)
        End Function

        Public Sub Setpass_DateOfBirthNull()
            Me(Me.tableistPassenger.pass_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_EtiquetteNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_EtiquetteColumn)
        End Function

        Public Sub Setpass_EtiquetteNull()
            Me(Me.tableistPassenger.pass_EtiquetteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_DateNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_DateColumn)
        End Function

        Public Sub Setpass_DateNull()
            Me(Me.tableistPassenger.pass_DateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_SexNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_SexColumn)
        End Function

        Public Sub Setpass_SexNull()
            Me(Me.tableistPassenger.pass_SexColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_Mister_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_Mister_UniIdColumn)
        End Function

        Public Sub Setpass_Mister_UniIdNull()
            Me(Me.tableistPassenger.pass_Mister_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_MembershipCardNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_MembershipCardColumn)
        End Function

        Public Sub Setpass_MembershipCardNull()
            Me(Me.tableistPassenger.pass_MembershipCardColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_Media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_Media_UniIdColumn)
        End Function

        Public Sub Setpass_Media_UniIdNull()
            Me(Me.tableistPassenger.pass_Media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_ChildNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_ChildColumn)
        End Function

        ''' <summary>
        ''' Emptying pass_Child overrides its False default. Ispass_ChildNull then returns True.
        ''' </summary>
        Public Sub Setpass_ChildNull()
            Me(Me.tableistPassenger.pass_ChildColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_BannedNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_BannedColumn)
        End Function

        ''' <summary>
        ''' pass_Banned behaves the same way. After this call its getter throws until a Boolean is
        ''' stored again.
        ''' </summary>
        Public Sub Setpass_BannedNull()
            Me(Me.tableistPassenger.pass_BannedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_FirstTripDateNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_FirstTripDateColumn)
        End Function

        Public Sub Setpass_FirstTripDateNull()
            Me(Me.tableistPassenger.pass_FirstTripDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_LastTripDateNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_LastTripDateColumn)
        End Function

        Public Sub Setpass_LastTripDateNull()
            Me(Me.tableistPassenger.pass_LastTripDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_TripCountNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_TripCountColumn)
        End Function

        Public Sub Setpass_TripCountNull()
            Me(Me.tableistPassenger.pass_TripCountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_Client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_Client_TechIdColumn)
        End Function

        Public Sub Setpass_Client_TechIdNull()
            Me(Me.tableistPassenger.pass_Client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_PriceColumn)
        End Function

        Public Sub Setpass_PriceNull()
            Me(Me.tableistPassenger.pass_PriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispass_prefix_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.pass_prefix_UniIdColumn)
        End Function

        ''' <summary>
        ''' The prefix id is emptied in the same way, with no check against istPrefix.
        ''' </summary>
        Public Sub Setpass_prefix_UniIdNull()
            Me(Me.tableistPassenger.pass_prefix_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPassenger.client_NameColumn)
        End Function

        ''' <summary>
        ''' Emptying client_Name makes its getter throw. Isclient_NameNull is the guard for readers.
        ''' </summary>
        Public Sub Setclient_NameNull()
            Me(Me.tableistPassenger.client_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istProfileDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Four fields for the four typed columns. The fifth column, profiletype_Name, has no
        ''' field.
        ''' </summary>
        Private columnprof_pass_TechId As Global.System.Data.DataColumn
        Private columnprof_profiletype_UniId As Global.System.Data.DataColumn
        Private columnprof_Date As Global.System.Data.DataColumn
        Private columnprof_Comment As Global.System.Data.DataColumn

        ''' <summary>
        ''' The constructor names the table "istProfile" before InitClass runs, matching the key
        ''' that PassengerDS.InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istProfile"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property prof_pass_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_pass_TechId
            End Get
        End Property

        Public ReadOnly Property prof_profiletype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_profiletype_UniId
            End Get
        End Property

        Public ReadOnly Property prof_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_Date
            End Get
        End Property

        Public ReadOnly Property prof_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprof_Comment
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including those marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istProfileRow
            Get
                Return CType(Me.Rows(index),istProfileRow)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same rules as the passenger table's row overload. With no key constraint,
        ''' though, this table accepts any number of identical rows.
        ''' </summary>
        Public Overloads Sub AddistProfileRow(ByVal row As istProfileRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' There is no auto-increment column, so every slot is given a value. The four values fill
        ''' ordinals 0 to 3, and profiletype_Name at ordinal 4 stays DBNull.
        ''' </summary>
        Public Overloads Function AddistProfileRow(ByVal prof_pass_TechId As Integer, ByVal prof_profiletype_UniId As Integer, ByVal prof_Date As Date, ByVal prof_Comment As String) As istProfileRow
            Dim rowistProfileRow As istProfileRow = CType(Me.NewRow,istProfileRow)
            Dim columnValuesArray() As Object = New Object() {prof_pass_TechId, prof_profiletype_UniId, prof_Date, prof_Comment}
            rowistProfileRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistProfileRow)
            Return rowistProfileRow
        End Function

        ''' <summary>
        ''' Enumeration follows Rows order, that is, the order in which rows were added or loaded.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies all five columns but no rows, then rebinds the four column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProfileDataTable = CType(MyBase.Clone,istProfileDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base Clone and Copy a new istProfileDataTable, so the cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProfileDataTable
        End Function

        ''' <summary>
        ''' Only the four typed columns are rebound. profiletype_Name is reached through Columns by
        ''' its name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnprof_pass_TechId = MyBase.Columns("prof_pass_TechId")
            Me.columnprof_profiletype_UniId = MyBase.Columns("prof_profiletype_UniId")
            Me.columnprof_Date = MyBase.Columns("prof_Date")
            Me.columnprof_Comment = MyBase.Columns("prof_Comment")
        End Sub

        Private Sub InitClass()
            ' prof_pass_TechId is an integer matched by value only. No relation ties it to
            ' pass_TechId in the passenger table.
            Me.columnprof_pass_TechId = New Global.System.Data.DataColumn("prof_pass_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_pass_TechId)
            Me.columnprof_profiletype_UniId = New Global.System.Data.DataColumn("prof_profiletype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_profiletype_UniId)
            Me.columnprof_Date = New Global.System.Data.DataColumn("prof_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_Date)
            Me.columnprof_Comment = New Global.System.Data.DataColumn("prof_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprof_Comment)
            ' The extra column is created inline and kept in no field, so no typed property, null
            ' check or parameter of AddistProfileRow covers it. Read and write it as
            ' row("profiletype_Name").
            MyBase.Columns.Add(New Global.System.Data.DataColumn("profiletype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        ''' <summary>
        ''' The detached row has DBNull in all five columns, since none of them has a default.
        ''' </summary>
        Public Function NewistProfileRow() As istProfileRow
            Return CType(Me.NewRow,istProfileRow)
        End Function

        ''' <summary>
        ''' NewRow and loading both come here, so every row is an istProfileRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProfileRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProfileRow)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the profile row outright, leaving no Deleted state for it.
        ''' </summary>
        Public Sub RemoveistProfileRow(ByVal row As istProfileRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istProfileRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cast once in the constructor, supplies the column objects for every
        ''' property.
        ''' </summary>
        Private tableistProfile As istProfileDataTable

        ''' <summary>
        ''' Reached only through NewRowFromBuilder. Me.Table is set by the base constructor before
        ''' the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProfile = CType(Me.Table,istProfileDataTable)
        End Sub

        ''' <summary>
        ''' As with the passenger row, a DBNull value makes the getter throw StrongTypingException.
        ''' Check Isprof_pass_TechIdNull first.
        ''' </summary>
        Public Property prof_pass_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProfile.prof_pass_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistProfile.prof_pass_TechIdColumn) = value
            End Set
        End Property

        Public Property prof_profiletype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProfile.prof_profiletype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistProfile.prof_profiletype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' prof_Date has no default, so a new profile row throws here until a date is set.
        ''' </summary>
        Public Property prof_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableistProfile.prof_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistProfile.prof_DateColumn) = value
            End Set
        End Property

        Public Property prof_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistProfile.prof_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistProfile.prof_CommentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True for an empty passenger id, which is the case for every row made with
        ''' NewistProfileRow until it is filled.
        ''' </summary>
        Public Function Isprof_pass_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistProfile.prof_pass_TechIdColumn)
        End Function

        Public Sub Setprof_pass_TechIdNull()
            Me(Me.tableistProfile.prof_pass_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprof_profiletype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProfile.prof_profiletype_UniIdColumn)
        End Function

        Public Sub Setprof_profiletype_UniIdNull()
            Me(Me.tableistProfile.prof_profiletype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprof_DateNull() As Boolean
            Return Me.IsNull(Me.tableistProfile.prof_DateColumn)
        End Function

        Public Sub Setprof_DateNull()
            Me(Me.tableistProfile.prof_DateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprof_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistProfile.prof_CommentColumn)
        End Function

        ''' <summary>
        ''' Emptying the comment turns a later read of prof_Comment into a StrongTypingException.
        ''' </summary>
        Public Sub Setprof_CommentNull()
            Me(Me.tableistProfile.prof_CommentColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istMisterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two column fields, for the id and the name. The table has no key, so Rows.Find on it
        ''' throws MissingPrimaryKeyException.
        ''' </summary>
        Private columnmist_UniId As Global.System.Data.DataColumn
        Private columnmist_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "istMister", the key that PassengerDS.InitVars uses.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istMister"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property mist_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmist_UniId
            End Get
        End Property

        Public ReadOnly Property mist_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmist_Name
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows in Rows, including those marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istMisterRow
            Get
                Return CType(Me.Rows(index),istMisterRow)
            End Get
        End Property

        Public Overloads Sub AddistMisterRow(ByVal row As istMisterRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The caller supplies the id itself, because mist_UniId is not auto-incremented. Adding an
        ''' id that already exists gives a second row with the same id.
        ''' </summary>
        Public Overloads Function AddistMisterRow(ByVal mist_UniId As Integer, ByVal mist_Name As String) As istMisterRow
            Dim rowistMisterRow As istMisterRow = CType(Me.NewRow,istMisterRow)
            Dim columnValuesArray() As Object = New Object() {mist_UniId, mist_Name}
            rowistMisterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistMisterRow)
            Return rowistMisterRow
        End Function

        ''' <summary>
        ''' For Each over the table yields rows as Object in Rows order.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies both columns without rows, then rebinds the two fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istMisterDataTable = CType(MyBase.Clone,istMisterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istMisterDataTable
        End Function

        ''' <summary>
        ''' Rebinds the two fields by column name after a copy.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnmist_UniId = MyBase.Columns("mist_UniId")
            Me.columnmist_Name = MyBase.Columns("mist_Name")
        End Sub

        ''' <summary>
        ''' Both columns are plain stored columns with no defaults, constraints or key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnmist_UniId = New Global.System.Data.DataColumn("mist_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmist_UniId)
            Me.columnmist_Name = New Global.System.Data.DataColumn("mist_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmist_Name)
        End Sub

        ''' <summary>
        ''' A detached row with both columns DBNull.
        ''' </summary>
        Public Function NewistMisterRow() As istMisterRow
            Return CType(Me.NewRow,istMisterRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istMisterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istMisterRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistMisterRow(ByVal row As istMisterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istMisterRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, used to look up the two columns.
        ''' </summary>
        Private tableistMister As istMisterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistMister = CType(Me.Table,istMisterDataTable)
        End Sub

        ''' <summary>
        ''' The id getter throws StrongTypingException on DBNull, because the column allows it and
        ''' has no default.
        ''' </summary>
        Public Property mist_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistMister.mist_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistMister.mist_UniIdColumn) = value
            End Set
        End Property

        Public Property mist_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistMister.mist_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistMister.mist_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The guard to use before reading mist_UniId on a row that may not be filled.
        ''' </summary>
        Public Function Ismist_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistMister.mist_UniIdColumn)
        End Function

        Public Sub Setmist_UniIdNull()
            Me(Me.tableistMister.mist_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ismist_NameNull() As Boolean
            Return Me.IsNull(Me.tableistMister.mist_NameColumn)
        End Function

        ''' <summary>
        ''' Empties the name; mist_Name then throws until a value is set again.
        ''' </summary>
        Public Sub Setmist_NameNull()
            Me(Me.tableistMister.mist_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istPrefixDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two column fields, for prefix_UniId and prefix_Name. There is no key, so ids may repeat.
        ''' </summary>
        Private columnprefix_UniId As Global.System.Data.DataColumn
        Private columnprefix_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "istPrefix" before its columns are built.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPrefix"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property prefix_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprefix_UniId
            End Get
        End Property

        Public ReadOnly Property prefix_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprefix_Name
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, with rows marked Deleted included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access: Item(0) is the first row in Rows, whatever its prefix_UniId.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPrefixRow
            Get
                Return CType(Me.Rows(index),istPrefixRow)
            End Get
        End Property

        Public Overloads Sub AddistPrefixRow(ByVal row As istPrefixRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The id is supplied by the caller; nothing generates or checks it.
        ''' </summary>
        Public Overloads Function AddistPrefixRow(ByVal prefix_UniId As Integer, ByVal prefix_Name As String) As istPrefixRow
            Dim rowistPrefixRow As istPrefixRow = CType(Me.NewRow,istPrefixRow)
            Dim columnValuesArray() As Object = New Object() {prefix_UniId, prefix_Name}
            rowistPrefixRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPrefixRow)
            Return rowistPrefixRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the two columns, then points the fields at the copies.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPrefixDataTable = CType(MyBase.Clone,istPrefixDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPrefixDataTable
        End Function

        Friend Sub InitVars()
            Me.columnprefix_UniId = MyBase.Columns("prefix_UniId")
            Me.columnprefix_Name = MyBase.Columns("prefix_Name")
        End Sub

        ''' <summary>
        ''' Two plain stored columns, with no constraint and no default.
        ''' </summary>
        Private Sub InitClass()
            Me.columnprefix_UniId = New Global.System.Data.DataColumn("prefix_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprefix_UniId)
            Me.columnprefix_Name = New Global.System.Data.DataColumn("prefix_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprefix_Name)
        End Sub

        Public Function NewistPrefixRow() As istPrefixRow
            Return CType(Me.NewRow,istPrefixRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPrefixRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPrefixRow)
        End Function

        ''' <summary>
        ''' Removes the prefix row outright, with no Deleted state recorded.
        ''' </summary>
        Public Sub RemoveistPrefixRow(ByVal row As istPrefixRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPrefixRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The table reference behind both typed properties.
        ''' </summary>
        Private tableistPrefix As istPrefixDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPrefix = CType(Me.Table,istPrefixDataTable)
        End Sub

        ''' <summary>
        ''' DBNull in prefix_UniId makes this getter throw StrongTypingException.
        ''' </summary>
        Public Property prefix_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPrefix.prefix_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPrefix.prefix_UniIdColumn) = value
            End Set
        End Property

        Public Property prefix_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistPrefix.prefix_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPrefix.prefix_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True while no id is stored, as in any row fresh from NewistPrefixRow.
        ''' </summary>
        Public Function Isprefix_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPrefix.prefix_UniIdColumn)
        End Function

        Public Sub Setprefix_UniIdNull()
            Me(Me.tableistPrefix.prefix_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprefix_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPrefix.prefix_NameColumn)
        End Function

        ''' <summary>
        ''' Empties prefix_Name, making its getter throw until the name is set again.
        ''' </summary>
        Public Sub Setprefix_NameNull()
            Me(Me.tableistPrefix.prefix_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istMediaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Fields for media_UniId and media_Name. No key means Rows.Find is not available.
        ''' </summary>
        Private columnmedia_UniId As Global.System.Data.DataColumn
        Private columnmedia_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "istMedia", matching the lookup in PassengerDS.InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istMedia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_UniId
            End Get
        End Property

        Public ReadOnly Property media_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_Name
            End Get
        End Property

        ''' <summary>
        ''' Counts rows marked Deleted as well as current ones.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istMediaRow
            Get
                Return CType(Me.Rows(index),istMediaRow)
            End Get
        End Property

        Public Overloads Sub AddistMediaRow(ByVal row As istMediaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes the id from the caller; duplicate ids are stored without complaint.
        ''' </summary>
        Public Overloads Function AddistMediaRow(ByVal media_UniId As Integer, ByVal media_Name As String) As istMediaRow
            Dim rowistMediaRow As istMediaRow = CType(Me.NewRow,istMediaRow)
            Dim columnValuesArray() As Object = New Object() {media_UniId, media_Name}
            rowistMediaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistMediaRow)
            Return rowistMediaRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' A schema-only copy with its two fields rebound.
        ''' </summary>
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
            Me.columnmedia_Name = MyBase.Columns("media_Name")
        End Sub

        ''' <summary>
        ''' Both columns are plain stored columns; media_UniId has no auto-increment.
        ''' </summary>
        Private Sub InitClass()
            Me.columnmedia_UniId = New Global.System.Data.DataColumn("media_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedia_UniId)
            Me.columnmedia_Name = New Global.System.Data.DataColumn("media_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedia_Name)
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

        ''' <summary>
        ''' Removes the media row from Rows immediately.
        ''' </summary>
        Public Sub RemoveistMediaRow(ByVal row As istMediaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istMediaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cast once when the row is made.
        ''' </summary>
        Private tableistMedia As istMediaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistMedia = CType(Me.Table,istMediaDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when media_UniId is DBNull.
        ''' </summary>
        Public Property media_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistMedia.media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistMedia.media_UniIdColumn) = value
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
            Set(ByVal value As String)
                Me(Me.tableistMedia.media_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The test to run before reading media_UniId.
        ''' </summary>
        Public Function Ismedia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistMedia.media_UniIdColumn)
        End Function

        Public Sub Setmedia_UniIdNull()
            Me(Me.tableistMedia.media_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ismedia_NameNull() As Boolean
            Return Me.IsNull(Me.tableistMedia.media_NameColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in media_Name.
        ''' </summary>
        Public Sub Setmedia_NameNull()
            Me(Me.tableistMedia.media_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istProfileTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Fields for profiletype_UniId and profiletype_Name.
        ''' </summary>
        Private columnprofiletype_UniId As Global.System.Data.DataColumn
        Private columnprofiletype_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "istProfileType".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istProfileType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property profiletype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofiletype_UniId
            End Get
        End Property

        Public ReadOnly Property profiletype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofiletype_Name
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istProfileTypeRow
            Get
                Return CType(Me.Rows(index),istProfileTypeRow)
            End Get
        End Property

        Public Overloads Sub AddistProfileTypeRow(ByVal row As istProfileTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Adds an id and name pair exactly as given, with no uniqueness check.
        ''' </summary>
        Public Overloads Function AddistProfileTypeRow(ByVal profiletype_UniId As Integer, ByVal profiletype_Name As String) As istProfileTypeRow
            Dim rowistProfileTypeRow As istProfileTypeRow = CType(Me.NewRow,istProfileTypeRow)
            Dim columnValuesArray() As Object = New Object() {profiletype_UniId, profiletype_Name}
            rowistProfileTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistProfileTypeRow)
            Return rowistProfileTypeRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema, then rebinds both fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProfileTypeDataTable = CType(MyBase.Clone,istProfileTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProfileTypeDataTable
        End Function

        Friend Sub InitVars()
            Me.columnprofiletype_UniId = MyBase.Columns("profiletype_UniId")
            Me.columnprofiletype_Name = MyBase.Columns("profiletype_Name")
        End Sub

        ''' <summary>
        ''' profiletype_Name here is a separate column object from the same-named column in
        ''' istProfile; changing one does not affect the other.
        ''' </summary>
        Private Sub InitClass()
            Me.columnprofiletype_UniId = New Global.System.Data.DataColumn("profiletype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofiletype_UniId)
            Me.columnprofiletype_Name = New Global.System.Data.DataColumn("profiletype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofiletype_Name)
        End Sub

        Public Function NewistProfileTypeRow() As istProfileTypeRow
            Return CType(Me.NewRow,istProfileTypeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProfileTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProfileTypeRow)
        End Function

        ''' <summary>
        ''' Detaches the row without leaving a Deleted record.
        ''' </summary>
        Public Sub RemoveistProfileTypeRow(ByVal row As istProfileTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istProfileTypeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, used for both column lookups.
        ''' </summary>
        Private tableistProfileType As istProfileTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProfileType = CType(Me.Table,istProfileTypeDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull id throws StrongTypingException.
        ''' </summary>
        Public Property profiletype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProfileType.profiletype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistProfileType.profiletype_UniIdColumn) = value
            End Set
        End Property

        Public Property profiletype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistProfileType.profiletype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistProfileType.profiletype_NameColumn) = value
            End Set
        End Property

        Public Function Isprofiletype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProfileType.profiletype_UniIdColumn)
        End Function

        Public Sub Setprofiletype_UniIdNull()
            Me(Me.tableistProfileType.profiletype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tells whether the profile type name is empty before it is read.
        ''' </summary>
        Public Function Isprofiletype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProfileType.profiletype_NameColumn)
        End Function

        ''' <summary>
        ''' Empties the profile type name.
        ''' </summary>
        Public Sub Setprofiletype_NameNull()
            Me(Me.tableistProfileType.profiletype_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istOfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Fields for office_TechId and office_Name. The id is not a key, so repeats are allowed.
        ''' </summary>
        Private columnoffice_TechId As Global.System.Data.DataColumn
        Private columnoffice_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "istOffice".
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

        ''' <summary>
        ''' Counts rows including those marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index),istOfficeRow)
            End Get
        End Property

        Public Overloads Sub AddistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Stores the supplied office id and name as given.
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
        ''' A schema-only copy with its fields rebound to the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone,istOfficeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOfficeDataTable
        End Function

        Friend Sub InitVars()
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
        End Sub

        ''' <summary>
        ''' Two stored columns, with no constraint and no default.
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
        ''' Drops the office row outright.
        ''' </summary>
        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istOfficeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, set once in the constructor.
        ''' </summary>
        Private tableistOffice As istOfficeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException if office_TechId is DBNull.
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
        ''' The guard for office_TechId before reading.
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

        ''' <summary>
        ''' Stores DBNull in office_Name.
        ''' </summary>
        Public Sub Setoffice_NameNull()
            Me(Me.tableistOffice.office_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Fields for user_TechId and user_Name.
        ''' </summary>
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "istUser".
        ''' </summary>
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

        ''' <summary>
        ''' Counts rows still marked Deleted too.
        ''' </summary>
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
        ''' Adds the user id and name as given; no id is generated.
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

        ''' <summary>
        ''' Copies the columns without rows, then rebinds the fields.
        ''' </summary>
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
        ''' Two stored columns with no key, so duplicate user ids are kept.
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

        ''' <summary>
        ''' Removes the row without marking it Deleted.
        ''' </summary>
        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, used by both properties.
        ''' </summary>
        Private tableistUser As istUserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when user_TechId is DBNull.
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
        ''' Tells whether user_TechId is empty.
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

        ''' <summary>
        ''' Empties user_Name.
        ''' </summary>
        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istPassengerRequiredFieldDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Fields for the four columns: id, active flag, name and value.
        ''' </summary>
        Private columnpassreqfield_UniId As Global.System.Data.DataColumn
        Private columnpassreqfield_SysActive As Global.System.Data.DataColumn
        Private columnpassreqfield_Name As Global.System.Data.DataColumn
        Private columnpassreqfield_Value As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "istPassengerRequiredField" before building its columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPassengerRequiredField"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property passreqfield_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassreqfield_UniId
            End Get
        End Property

        Public ReadOnly Property passreqfield_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassreqfield_SysActive
            End Get
        End Property

        Public ReadOnly Property passreqfield_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassreqfield_Name
            End Get
        End Property

        Public ReadOnly Property passreqfield_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassreqfield_Value
            End Get
        End Property

        ''' <summary>
        ''' Counts rows including those marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istPassengerRequiredFieldRow
            Get
                Return CType(Me.Rows(index),istPassengerRequiredFieldRow)
            End Get
        End Property

        Public Overloads Sub AddistPassengerRequiredFieldRow(ByVal row As istPassengerRequiredFieldRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The four values fill ordinals 0 to 3 in order, and both Boolean parameters are stored as
        ''' given. Unlike pass_SysActive, passreqfield_SysActive has no default.
        ''' </summary>
        Public Overloads Function AddistPassengerRequiredFieldRow(ByVal passreqfield_UniId As Integer, ByVal passreqfield_SysActive As Boolean, ByVal passreqfield_Name As String, ByVal passreqfield_Value As Boolean) As istPassengerRequiredFieldRow
            Dim rowistPassengerRequiredFieldRow As istPassengerRequiredFieldRow = CType(Me.NewRow,istPassengerRequiredFieldRow)
            Dim columnValuesArray() As Object = New Object() {passreqfield_UniId, passreqfield_SysActive, passreqfield_Name, passreqfield_Value}
            rowistPassengerRequiredFieldRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPassengerRequiredFieldRow)
            Return rowistPassengerRequiredFieldRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies all four columns without rows, then rebinds them.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPassengerRequiredFieldDataTable = CType(MyBase.Clone,istPassengerRequiredFieldDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPassengerRequiredFieldDataTable
        End Function

        ''' <summary>
        ''' Rebinds the four fields by name; a missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpassreqfield_UniId = MyBase.Columns("passreqfield_UniId")
            Me.columnpassreqfield_SysActive = MyBase.Columns("passreqfield_SysActive")
            Me.columnpassreqfield_Name = MyBase.Columns("passreqfield_Name")
            Me.columnpassreqfield_Value = MyBase.Columns("passreqfield_Value")
        End Sub

        ''' <summary>
        ''' Four stored columns with no defaults, so both Boolean columns start DBNull in a row made
        ''' by NewistPassengerRequiredFieldRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpassreqfield_UniId = New Global.System.Data.DataColumn("passreqfield_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassreqfield_UniId)
            Me.columnpassreqfield_SysActive = New Global.System.Data.DataColumn("passreqfield_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassreqfield_SysActive)
            Me.columnpassreqfield_Name = New Global.System.Data.DataColumn("passreqfield_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassreqfield_Name)
            Me.columnpassreqfield_Value = New Global.System.Data.DataColumn("passreqfield_Value", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassreqfield_Value)
        End Sub

        ''' <summary>
        ''' The row it returns has every column DBNull until it is set.
        ''' </summary>
        Public Function NewistPassengerRequiredFieldRow() As istPassengerRequiredFieldRow
            Return CType(Me.NewRow,istPassengerRequiredFieldRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPassengerRequiredFieldRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPassengerRequiredFieldRow)
        End Function

        ''' <summary>
        ''' Removes the entry outright.
        ''' </summary>
        Public Sub RemoveistPassengerRequiredFieldRow(ByVal row As istPassengerRequiredFieldRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPassengerRequiredFieldRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, which supplies all four columns.
        ''' </summary>
        Private tableistPassengerRequiredField As istPassengerRequiredFieldDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPassengerRequiredField = CType(Me.Table,istPassengerRequiredFieldDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when the id is DBNull.
        ''' </summary>
        Public Property passreqfield_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPassengerRequiredField.passreqfield_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPassengerRequiredField.passreqfield_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Boolean getter with no default behind it: on a fresh row it throws until a value is
        ''' set.
        ''' </summary>
        Public Property passreqfield_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistPassengerRequiredField.passreqfield_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistPassengerRequiredField.passreqfield_SysActiveColumn) = value
            End Set
        End Property

        Public Property passreqfield_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistPassengerRequiredField.passreqfield_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPassengerRequiredField.passreqfield_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' passreqfield_Value is Boolean, so it reads back as True or False, or throws
        ''' StrongTypingException when it is DBNull.
        ''' </summary>
        Public Property passreqfield_Value() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistPassengerRequiredField.passreqfield_ValueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistPassengerRequiredField.passreqfield_ValueColumn) = value
            End Set
        End Property

        Public Function Ispassreqfield_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPassengerRequiredField.passreqfield_UniIdColumn)
        End Function

        Public Sub Setpassreqfield_UniIdNull()
            Me(Me.tableistPassengerRequiredField.passreqfield_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispassreqfield_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistPassengerRequiredField.passreqfield_SysActiveColumn)
        End Function

        Public Sub Setpassreqfield_SysActiveNull()
            Me(Me.tableistPassengerRequiredField.passreqfield_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispassreqfield_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPassengerRequiredField.passreqfield_NameColumn)
        End Function

        Public Sub Setpassreqfield_NameNull()
            Me(Me.tableistPassengerRequiredField.passreqfield_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks passreqfield_Value for DBNull before it is read as a Boolean.
        ''' </summary>
        Public Function Ispassreqfield_ValueNull() As Boolean
            Return Me.IsNull(Me.tableistPassengerRequiredField.passreqfield_ValueColumn)
        End Function

        ''' <summary>
        ''' Empties passreqfield_Value.
        ''' </summary>
        Public Sub Setpassreqfield_ValueNull()
            Me(Me.tableistPassengerRequiredField.passreqfield_ValueColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Five column fields: id, name, post code and two integer ids.
        ''' </summary>
        Private columncity_UniId As Global.System.Data.DataColumn
        Private columncity_Name As Global.System.Data.DataColumn
        Private columncity_PostCode As Global.System.Data.DataColumn
        Private columncity_region_UniId As Global.System.Data.DataColumn
        Private columncity_county_UniId As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "istCity".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCity"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property city_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_UniId
            End Get
        End Property

        Public ReadOnly Property city_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name
            End Get
        End Property

        Public ReadOnly Property city_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_PostCode
            End Get
        End Property

        Public ReadOnly Property city_region_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_region_UniId
            End Get
        End Property

        Public ReadOnly Property city_county_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_county_UniId
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including those marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCityRow
            Get
                Return CType(Me.Rows(index),istCityRow)
            End Get
        End Property

        Public Overloads Sub AddistCityRow(ByVal row As istCityRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The five values fill ordinals 0 to 4 in order. For example, an id of 7 with post code
        ''' "0123" stores the post code as the four-character text "0123".
        ''' </summary>
        Public Overloads Function AddistCityRow(ByVal city_UniId As Integer, ByVal city_Name As String, ByVal city_PostCode As String, ByVal city_region_UniId As Integer, ByVal city_county_UniId As Integer) As istCityRow
            Dim rowistCityRow As istCityRow = CType(Me.NewRow,istCityRow)
            Dim columnValuesArray() As Object = New Object() {city_UniId, city_Name, city_PostCode, city_region_UniId, city_county_UniId}
            rowistCityRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCityRow)
            Return rowistCityRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' A schema-only copy of the five columns, with fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCityDataTable = CType(MyBase.Clone,istCityDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCityDataTable
        End Function

        ''' <summary>
        ''' Rebinds all five column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncity_UniId = MyBase.Columns("city_UniId")
            Me.columncity_Name = MyBase.Columns("city_Name")
            Me.columncity_PostCode = MyBase.Columns("city_PostCode")
            Me.columncity_region_UniId = MyBase.Columns("city_region_UniId")
            Me.columncity_county_UniId = MyBase.Columns("city_county_UniId")
        End Sub

        ''' <summary>
        ''' Five stored columns with no key or defaults. The post code is a String column, so
        ''' leading zeros survive that an integer column would drop: "0123" stays "0123", not 123.
        ''' </summary>
        Private Sub InitClass()
            Me.columncity_UniId = New Global.System.Data.DataColumn("city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columncity_Name = New Global.System.Data.DataColumn("city_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
            Me.columncity_PostCode = New Global.System.Data.DataColumn("city_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_PostCode)
            Me.columncity_region_UniId = New Global.System.Data.DataColumn("city_region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_region_UniId)
            Me.columncity_county_UniId = New Global.System.Data.DataColumn("city_county_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_county_UniId)
        End Sub

        Public Function NewistCityRow() As istCityRow
            Return CType(Me.NewRow,istCityRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCityRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCityRow)
        End Function

        ''' <summary>
        ''' Drops the city row outright.
        ''' </summary>
        Public Sub RemoveistCityRow(ByVal row As istCityRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCityRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, used by all five properties.
        ''' </summary>
        Private tableistCity As istCityDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCity = CType(Me.Table,istCityDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when city_UniId is DBNull.
        ''' </summary>
        Public Property city_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCity.city_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCity.city_UniIdColumn) = value
            End Set
        End Property

        Public Property city_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCity.city_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCity.city_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the post code text exactly as stored, or throws if it is DBNull.
        ''' </summary>
        Public Property city_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistCity.city_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCity.city_PostCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The two trailing ids are integers with no relation to any table in this set.
        ''' </summary>
        Public Property city_region_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCity.city_region_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCity.city_region_UniIdColumn) = value
            End Set
        End Property

        Public Property city_county_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCity.city_county_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCity.city_county_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The guard for city_UniId.
        ''' </summary>
        Public Function Iscity_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_UniIdColumn)
        End Function

        Public Sub Setcity_UniIdNull()
            Me(Me.tableistCity.city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscity_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_NameColumn)
        End Function

        Public Sub Setcity_NameNull()
            Me(Me.tableistCity.city_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscity_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_PostCodeColumn)
        End Function

        Public Sub Setcity_PostCodeNull()
            Me(Me.tableistCity.city_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscity_region_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_region_UniIdColumn)
        End Function

        Public Sub Setcity_region_UniIdNull()
            Me(Me.tableistCity.city_region_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscity_county_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_county_UniIdColumn)
        End Function

        ''' <summary>
        ''' Empties the last integer id column of the city row.
        ''' </summary>
        Public Sub Setcity_county_UniIdNull()
            Me(Me.tableistCity.city_county_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istSexDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Fields for sex_UniId and sex_Name.
        ''' </summary>
        Private columnsex_UniId As Global.System.Data.DataColumn
        Private columnsex_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "istSex".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istSex"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property sex_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsex_UniId
            End Get
        End Property

        Public ReadOnly Property sex_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsex_Name
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istSexRow
            Get
                Return CType(Me.Rows(index),istSexRow)
            End Get
        End Property

        Public Overloads Sub AddistSexRow(ByVal row As istSexRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Adds the pair as given; the same id may be added twice.
        ''' </summary>
        Public Overloads Function AddistSexRow(ByVal sex_UniId As Integer, ByVal sex_Name As String) As istSexRow
            Dim rowistSexRow As istSexRow = CType(Me.NewRow,istSexRow)
            Dim columnValuesArray() As Object = New Object() {sex_UniId, sex_Name}
            rowistSexRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistSexRow)
            Return rowistSexRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema, then rebinds the two fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istSexDataTable = CType(MyBase.Clone,istSexDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istSexDataTable
        End Function

        Friend Sub InitVars()
            Me.columnsex_UniId = MyBase.Columns("sex_UniId")
            Me.columnsex_Name = MyBase.Columns("sex_Name")
        End Sub

        ''' <summary>
        ''' Two stored columns with no key, constraint or default.
        ''' </summary>
        Private Sub InitClass()
            Me.columnsex_UniId = New Global.System.Data.DataColumn("sex_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsex_UniId)
            Me.columnsex_Name = New Global.System.Data.DataColumn("sex_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsex_Name)
        End Sub

        Public Function NewistSexRow() As istSexRow
            Return CType(Me.NewRow,istSexRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istSexRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istSexRow)
        End Function

        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveistSexRow(ByVal row As istSexRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istSexRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table for both properties.
        ''' </summary>
        Private tableistSex As istSexDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistSex = CType(Me.Table,istSexDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when sex_UniId is DBNull.
        ''' </summary>
        Public Property sex_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistSex.sex_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistSex.sex_UniIdColumn) = value
            End Set
        End Property

        Public Property sex_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistSex.sex_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistSex.sex_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests sex_UniId for DBNull.
        ''' </summary>
        Public Function Issex_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSex.sex_UniIdColumn)
        End Function

        Public Sub Setsex_UniIdNull()
            Me(Me.tableistSex.sex_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issex_NameNull() As Boolean
            Return Me.IsNull(Me.tableistSex.sex_NameColumn)
        End Function

        ''' <summary>
        ''' Empties sex_Name.
        ''' </summary>
        Public Sub Setsex_NameNull()
            Me(Me.tableistSex.sex_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Six column fields, one for each column the table holds.
        ''' </summary>
        Private columnres_UniId As Global.System.Data.DataColumn
        Private columnres_Number As Global.System.Data.DataColumn
        Private columnres_BookingDate As Global.System.Data.DataColumn
        Private columnprog_Name As Global.System.Data.DataColumn
        Private columnres_Price As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "istInfo".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property

        Public ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property

        Public ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property

        Public ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property

        Public ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property

        Public ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows in Rows, including those marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istInfoRow
            Get
                Return CType(Me.Rows(index),istInfoRow)
            End Get
        End Property

        Public Overloads Sub AddistInfoRow(ByVal row As istInfoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The six values fill ordinals 0 to 5 in order. res_Price is stored as a Decimal, and
        ''' curr_Name is kept as separate text next to it; no conversion happens.
        ''' </summary>
        Public Overloads Function AddistInfoRow(ByVal res_UniId As Integer, ByVal res_Number As String, ByVal res_BookingDate As Date, ByVal prog_Name As String, ByVal res_Price As Decimal, ByVal curr_Name As String) As istInfoRow
            Dim rowistInfoRow As istInfoRow = CType(Me.NewRow,istInfoRow)
            Dim columnValuesArray() As Object = New Object() {res_UniId, res_Number, res_BookingDate, prog_Name, res_Price, curr_Name}
            rowistInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistInfoRow)
            Return rowistInfoRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the six columns without rows, then rebinds them.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istInfoDataTable = CType(MyBase.Clone,istInfoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istInfoDataTable
        End Function

        ''' <summary>
        ''' Rebinds the six fields by column name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        ''' <summary>
        ''' Six stored columns with no key or defaults. res_Number is text, so a value such as
        ''' "00042" keeps its leading zeros.
        ''' </summary>
        Private Sub InitClass()
            Me.columnres_UniId = New Global.System.Data.DataColumn("res_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_UniId)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_BookingDate = New Global.System.Data.DataColumn("res_BookingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_BookingDate)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
            Me.columnres_Price = New Global.System.Data.DataColumn("res_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Price)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub

        Public Function NewistInfoRow() As istInfoRow
            Return CType(Me.NewRow,istInfoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInfoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInfoRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistInfoRow(ByVal row As istInfoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istInfoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, which provides all six columns.
        ''' </summary>
        Private tableistInfo As istInfoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInfo = CType(Me.Table,istInfoDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when res_UniId is DBNull.
        ''' </summary>
        Public Property res_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInfo.res_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInfo.res_UniIdColumn) = value
            End Set
        End Property

        Public Property res_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableistInfo.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInfo.res_NumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The booking date comes back as a full DateTime, or throws if it is DBNull.
        ''' </summary>
        Public Property res_BookingDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistInfo.res_BookingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistInfo.res_BookingDateColumn) = value
            End Set
        End Property

        Public Property prog_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistInfo.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInfo.prog_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the Decimal price exactly as stored, with no currency applied.
        ''' </summary>
        Public Property res_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistInfo.res_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistInfo.res_PriceColumn) = value
            End Set
        End Property

        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistInfo.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInfo.curr_NameColumn) = value
            End Set
        End Property

        Public Function Isres_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInfo.res_UniIdColumn)
        End Function

        Public Sub Setres_UniIdNull()
            Me(Me.tableistInfo.res_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistInfo.res_NumberColumn)
        End Function

        Public Sub Setres_NumberNull()
            Me(Me.tableistInfo.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableistInfo.res_BookingDateColumn)
        End Function

        Public Sub Setres_BookingDateNull()
            Me(Me.tableistInfo.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInfo.prog_NameColumn)
        End Function

        Public Sub Setprog_NameNull()
            Me(Me.tableistInfo.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards res_Price before it is read.
        ''' </summary>
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistInfo.res_PriceColumn)
        End Function

        Public Sub Setres_PriceNull()
            Me(Me.tableistInfo.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInfo.curr_NameColumn)
        End Function

        ''' <summary>
        ''' Empties curr_Name; the price itself is left untouched.
        ''' </summary>
        Public Sub Setcurr_NameNull()
            Me(Me.tableistInfo.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DuplicationCheckDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Five column fields. The column names carry no table prefix.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnPostCode As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnAddress As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "DuplicationCheck", the exact key that PassengerDS.InitVars uses.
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

        ''' <summary>
        ''' Counts rows including those marked Deleted.
        ''' </summary>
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
        ''' The five values fill ID, Name, PostCode, City and Address in that order. ID is not
        ''' unique, so the same ID can be added several times.
        ''' </summary>
        Public Overloads Function AddDuplicationCheckRow(ByVal ID As Integer, ByVal Name As String, ByVal PostCode As String, ByVal City As String, ByVal Address As String) As DuplicationCheckRow
            Dim rowDuplicationCheckRow As DuplicationCheckRow = CType(Me.NewRow,DuplicationCheckRow)
            Dim columnValuesArray() As Object = New Object() {ID, Name, PostCode, City, Address}
            rowDuplicationCheckRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDuplicationCheckRow)
            Return rowDuplicationCheckRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' A schema-only copy with its five fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DuplicationCheckDataTable = CType(MyBase.Clone,DuplicationCheckDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DuplicationCheckDataTable
        End Function

        ''' <summary>
        ''' Rebinds the five fields by their unprefixed column names.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnCity = MyBase.Columns("City")
            Me.columnAddress = MyBase.Columns("Address")
        End Sub

        ''' <summary>
        ''' Five stored columns with no key, constraint or default.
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

        ''' <summary>
        ''' The row it returns has all five columns DBNull.
        ''' </summary>
        Public Function NewDuplicationCheckRow() As DuplicationCheckRow
            Return CType(Me.NewRow,DuplicationCheckRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DuplicationCheckRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DuplicationCheckRow)
        End Function

        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveDuplicationCheckRow(ByVal row As DuplicationCheckRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DuplicationCheckRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, used by all five properties.
        ''' </summary>
        Private tableDuplicationCheck As DuplicationCheckDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDuplicationCheck = CType(Me.Table,DuplicationCheckDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when ID is DBNull.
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
        ''' Reads the Name column; a DBNull value throws StrongTypingException.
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

        ''' <summary>
        ''' PostCode is text, so leading zeros are kept as stored.
        ''' </summary>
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
        ''' The guard for ID before reading it.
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

        ''' <summary>
        ''' Tells whether Address holds DBNull.
        ''' </summary>
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableDuplicationCheck.AddressColumn)
        End Function

        ''' <summary>
        ''' Empties Address; its getter then throws until a value is stored again.
        ''' </summary>
        Public Sub SetAddressNull()
            Me(Me.tableDuplicationCheck.AddressColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
