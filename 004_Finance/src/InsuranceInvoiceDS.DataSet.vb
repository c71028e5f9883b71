Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class InsuranceInvoiceDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the typed invoice table that InitClass creates. InitVars reassigns it after a clone by
    ''' looking up the name "isvInsuranceInvoice" in the base Tables collection. The field therefore
    ''' mirrors whatever table of that name the DataSet holds, or is Nothing when no such table is
    ''' present.
    ''' </summary>
    Private tableisvInsuranceInvoice As isvInsuranceInvoiceDataTable
    ''' <summary>
    ''' Holds the detail table. Like every table field here, InitClass fills it and InitVars
    ''' refreshes it. The public property returns it directly without a Nothing check, so after a
    ''' clone that lacks this table the property returns Nothing.
    ''' </summary>
    Private tableistInsuranceInvoiceDetail As istInsuranceInvoiceDetailDataTable
    ''' <summary>
    ''' Holds the first of the lookup tables. None of the seven tables from istCountry to IssueNr
    ''' gets a primary key, default values or a constraint in its InitClass, so each accepts
    ''' duplicate and DBNull values freely.
    ''' </summary>
    Private tableistCountry As istCountryDataTable
    Private tableistUser As istUserDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistPaymentMode As istPaymentModeDataTable
    Private tableistInsuranceCompany As istInsuranceCompanyDataTable
    Private tableistCity As istCityDataTable
    ''' <summary>
    ''' Holds the IssueNr table, the last one InitClass adds. Its position in the Tables collection
    ''' therefore comes after all the other eight tables.
    ''' </summary>
    Private tableIssueNr As IssueNrDataTable

    ''' <summary>
    ''' Builds the whole schema when the object is created. BeginInit and EndInit bracket InitClass,
    ''' so the nine tables and their columns are added as one initialization step. Afterwards every
    ''' table exists and is empty, ready to be filled or to take rows through the typed Add methods.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The Content visibility makes a designer serialize what the table holds rather than a
    ''' reference to it. The getter returns the cached field without touching the Tables collection,
    ''' which is why InitVars must keep that field in step after a clone.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvInsuranceInvoice() As isvInsuranceInvoiceDataTable
        Get
            Return Me.tableisvInsuranceInvoice
        End Get
    End Property

    ''' <summary>
    ''' Returns the detail table cached in its field. The InitClass shown here adds no DataRelation,
    ''' so reaching detail rows from an invoice row means matching column values by hand, for
    ''' example with a Select filter on this table.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istInsuranceInvoiceDetail() As istInsuranceInvoiceDetailDataTable
        Get
            Return Me.tableistInsuranceInvoiceDetail
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached country lookup table. Because its schema has no primary key, callers
    ''' locate rows by iterating it or by a Select filter rather than by a Find method.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached user lookup table. Like the other lookup tables, it starts empty after
    ''' construction, and nothing in this class fills it.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached office lookup table. Each of its seven columns is nullable and has no
    ''' default, so freshly created rows read DBNull everywhere.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached payment mode lookup table, which has two columns and no key.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPaymentMode() As istPaymentModeDataTable
        Get
            Return Me.tableistPaymentMode
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached insurance company lookup table. This is the widest of the lookup tables,
    ''' with nine columns.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istInsuranceCompany() As istInsuranceCompanyDataTable
        Get
            Return Me.tableistInsuranceCompany
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached city lookup table, which has three columns: an integer id and two
    ''' strings.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCity() As istCityDataTable
        Get
            Return Me.tableistCity
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached IssueNr table. Its name does not follow the ist prefix that the other
    ''' lookup tables use, and InitVars looks it up by exactly "IssueNr".
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IssueNr() As IssueNrDataTable
        Get
            Return Me.tableIssueNr
        End Get
    End Property

    ''' <summary>
    ''' Produces an empty copy of the schema typed as InsuranceInvoiceDS. The result has the same
    ''' tables, columns, constraints, defaults and locale, but no rows. Use Copy on the base class
    ''' when the data is needed too.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates a new instance of this same type and copies the structure into
        ' it. The result is a real InsuranceInvoiceDS, so this narrowing cast succeeds.
        Dim cln As InsuranceInvoiceDS = CType(MyBase.Clone,InsuranceInvoiceDS)
        ' InitVars has to run on the clone before it is returned. It re-reads every table field
        ' from the clone's own Tables collection by name, and each table rebinds its column
        ' fields, so the typed properties on the clone address the clone's objects.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds every typed table field to the table that currently sits under its exact name in the
    ''' base collection, and lets each table rebind its columns. A name missing from the collection
    ''' leaves that field Nothing and skips it. Renaming a table in its constructor without changing
    ''' the string here would leave that property returning Nothing after a clone.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableisvInsuranceInvoice = CType(MyBase.Tables("isvInsuranceInvoice"),isvInsuranceInvoiceDataTable)
        ' The check is needed because looking up a name that is not present returns Nothing.
        ' Calling InitVars on Nothing would throw a NullReferenceException and abort the rebinding
        ' of the remaining tables.
        If (Not (Me.tableisvInsuranceInvoice) Is Nothing) Then
            ' The table's own InitVars rebinds its column fields in the same way. One call here
            ' therefore refreshes both the table reference and every typed column accessor of that
            ' table.
            Me.tableisvInsuranceInvoice.InitVars
        End If
        ' Same lookup for the detail table. Its name string must stay identical to the TableName
        ' its constructor sets, "istInsuranceInvoiceDetail".
        Me.tableistInsuranceInvoiceDetail = CType(MyBase.Tables("istInsuranceInvoiceDetail"),istInsuranceInvoiceDetailDataTable)
        If (Not (Me.tableistInsuranceInvoiceDetail) Is Nothing) Then
            Me.tableistInsuranceInvoiceDetail.InitVars
        End If
        Me.tableistCountry = CType(MyBase.Tables("istCountry"),istCountryDataTable)
        If (Not (Me.tableistCountry) Is Nothing) Then
            Me.tableistCountry.InitVars
        End If
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        Me.tableistOffice = CType(MyBase.Tables("istOffice"),istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars
        End If
        Me.tableistPaymentMode = CType(MyBase.Tables("istPaymentMode"),istPaymentModeDataTable)
        If (Not (Me.tableistPaymentMode) Is Nothing) Then
            Me.tableistPaymentMode.InitVars
        End If
        Me.tableistInsuranceCompany = CType(MyBase.Tables("istInsuranceCompany"),istInsuranceCompanyDataTable)
        If (Not (Me.tableistInsuranceCompany) Is Nothing) Then
            Me.tableistInsuranceCompany.InitVars
        End If
        Me.tableistCity = CType(MyBase.Tables("istCity"),istCityDataTable)
        If (Not (Me.tableistCity) Is Nothing) Then
            Me.tableistCity.InitVars
        End If
        ' IssueNr is rebound last, matching its position in InitClass, although the order of these
        ' lookups does not affect the result.
        Me.tableIssueNr = CType(MyBase.Tables("IssueNr"),IssueNrDataTable)
        If (Not (Me.tableIssueNr) Is Nothing) Then
            Me.tableIssueNr.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet-wide settings and then creates and registers the nine tables. The order of
    ''' the Tables.Add calls is the order of the Tables collection, so any code that reaches tables
    ''' by index rather than by name depends on this sequence.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the DataSet is written as XML, and it
        ' also names the DataSet in its schema.
        Me.DataSetName = "InsuranceInvoiceDS"
        ' An empty prefix means the namespace set on the next line is written as the default
        ' namespace, with no alias in front of element names.
        Me.Prefix = ""
        ' Sets the target namespace used when the DataSet and its schema are written as XML. XML
        ' read back is expected to use the same namespace for its elements to map onto these
        ' tables.
        Me.Namespace = "http://www.tempuri.org/InsuranceInvoiceDS.xsd"
        ' Fixes the culture to hu-HU. Culture-sensitive string comparison and sorting inside the
        ' tables, for example in Select filters, sort expressions and unique checks on string
        ' columns, follow it. Tables added below inherit it because none of them sets its own
        ' Locale.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' Turns on constraint checking. The two primary-key constraints, on insinv_UniId and
        ' insinvdet_UniId, are validated as rows are added or changed, and a duplicate key raises
        ' a ConstraintException immediately rather than at save time.
        Me.EnforceConstraints = true
        ' The field is assigned before Tables.Add so that the typed property and the collection
        ' refer to the same object. The table's constructor has already built all of its columns
        ' by this point.
        Me.tableisvInsuranceInvoice = New isvInsuranceInvoiceDataTable
        ' Adding the table to the DataSet gives it this DataSet's locale and puts its constraints
        ' under the EnforceConstraints setting above.
        MyBase.Tables.Add(Me.tableisvInsuranceInvoice)
        Me.tableistInsuranceInvoiceDetail = New istInsuranceInvoiceDetailDataTable
        MyBase.Tables.Add(Me.tableistInsuranceInvoiceDetail)
        Me.tableistCountry = New istCountryDataTable
        MyBase.Tables.Add(Me.tableistCountry)
        Me.tableistUser = New istUserDataTable
        MyBase.Tables.Add(Me.tableistUser)
        Me.tableistOffice = New istOfficeDataTable
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistPaymentMode = New istPaymentModeDataTable
        MyBase.Tables.Add(Me.tableistPaymentMode)
        Me.tableistInsuranceCompany = New istInsuranceCompanyDataTable
        MyBase.Tables.Add(Me.tableistInsuranceCompany)
        Me.tableistCity = New istCityDataTable
        MyBase.Tables.Add(Me.tableistCity)
        ' IssueNr is created and added last, so it occupies the final index of the Tables
        ' collection.
        Me.tableIssueNr = New IssueNrDataTable
        MyBase.Tables.Add(Me.tableIssueNr)
    End Sub

    Partial Public Class isvInsuranceInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Each column field goes through two steps in its lifecycle: InitClass creates it, and
        ''' InitVars re-fetches it by name after a clone. The public Column properties expose these
        ''' fields for filters, sort expressions and indexer access, so callers need not hard-code
        ''' column name strings.
        ''' </summary>
        Private columninsinv_UniId As Global.System.Data.DataColumn
        Private columninsinv_SysActive As Global.System.Data.DataColumn
        Private columninsinv_Name As Global.System.Data.DataColumn
        Private columninsinv_Postcode As Global.System.Data.DataColumn
        Private columninsinv_City As Global.System.Data.DataColumn
        Private columninsinv_Address As Global.System.Data.DataColumn
        Private columninsinv_country_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' The six date columns, from insinv_MakeOutDate to insinv_StornoDate, are the only invoice
        ''' columns besides the last two that get no default in InitClass. A newly created row
        ''' therefore holds DBNull in each of them until a value is set.
        ''' </summary>
        Private columninsinv_MakeOutDate As Global.System.Data.DataColumn
        Private columninsinv_FulfilmentDateFrom As Global.System.Data.DataColumn
        Private columninsinv_FulfilmentDateTo As Global.System.Data.DataColumn
        Private columninsinv_DeadlineDate As Global.System.Data.DataColumn
        Private columninsinv_PaymentDate As Global.System.Data.DataColumn
        Private columninsinv_StornoDate As Global.System.Data.DataColumn
        Private columninsinv_Printed As Global.System.Data.DataColumn
        Private columninsinv_PrintCount As Global.System.Data.DataColumn
        Private columninsinv_Storno As Global.System.Data.DataColumn
        Private columninsinv_Comment As Global.System.Data.DataColumn
        Private columninsinv_StornoNumber As Global.System.Data.DataColumn
        Private columninsinv_Number As Global.System.Data.DataColumn
        Private columninsinv_office_TechId As Global.System.Data.DataColumn
        Private columninsinv_user_TechId As Global.System.Data.DataColumn
        Private columninsinv_payment_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' The price field's column is typed Decimal. Amounts are stored exactly in base ten, so
        ''' 0.10 plus 0.20 is exactly 0.30 rather than a binary approximation.
        ''' </summary>
        Private columninsinv_Price As Global.System.Data.DataColumn
        Private columninsinv_insco_TechId As Global.System.Data.DataColumn
        Private columninsinv_curr_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' FoglalasSzam and PoziSzam do not carry the insinv_ prefix the other columns use; the
        ''' names are used as they stand. Both are string columns with no default, so a new row
        ''' reads DBNull in them.
        ''' </summary>
        Private columnFoglalasSzam As Global.System.Data.DataColumn
        Private columnPoziSzam As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass runs. That name is what the DataSet's InitVars looks
        ''' up, so it must stay identical to the string "isvInsuranceInvoice" used there.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "isvInsuranceInvoice"
            ' BeginInit and EndInit bracket the column and constraint setup, so the table finishes
            ' initializing as one unit before any row can be created.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Exposes the key column. It is the only invoice column that is non-nullable,
        ''' auto-incrementing and part of the primary key, and FindByinsinv_UniId searches on it.
        ''' </summary>
        Public ReadOnly Property insinv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_UniId
            End Get
        End Property

        Public ReadOnly Property insinv_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_SysActive
            End Get
        End Property

        Public ReadOnly Property insinv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Name
            End Get
        End Property

        Public ReadOnly Property insinv_PostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Postcode
            End Get
        End Property

        Public ReadOnly Property insinv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_City
            End Get
        End Property

        Public ReadOnly Property insinv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Address
            End Get
        End Property

        Public ReadOnly Property insinv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_country_UniId
            End Get
        End Property

        Public ReadOnly Property insinv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_MakeOutDate
            End Get
        End Property

        Public ReadOnly Property insinv_FulfilmentDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_FulfilmentDateFrom
            End Get
        End Property

        Public ReadOnly Property insinv_FulfilmentDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_FulfilmentDateTo
            End Get
        End Property

        Public ReadOnly Property insinv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_DeadlineDate
            End Get
        End Property

        Public ReadOnly Property insinv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_PaymentDate
            End Get
        End Property

        Public ReadOnly Property insinv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_StornoDate
            End Get
        End Property

        Public ReadOnly Property insinv_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Printed
            End Get
        End Property

        Public ReadOnly Property insinv_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_PrintCount
            End Get
        End Property

        Public ReadOnly Property insinv_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Storno
            End Get
        End Property

        Public ReadOnly Property insinv_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Comment
            End Get
        End Property

        Public ReadOnly Property insinv_StornoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_StornoNumber
            End Get
        End Property

        ''' <summary>
        ''' Exposes the insinv_Number column. It is a plain string column with an empty-string
        ''' default; nothing in this schema makes it unique, so two rows may carry the same number.
        ''' </summary>
        Public ReadOnly Property insinv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Number
            End Get
        End Property

        Public ReadOnly Property insinv_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_office_TechId
            End Get
        End Property

        Public ReadOnly Property insinv_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_user_TechId
            End Get
        End Property

        Public ReadOnly Property insinv_payment_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_payment_UniId
            End Get
        End Property

        Public ReadOnly Property insinv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Price
            End Get
        End Property

        Public ReadOnly Property insinv_insco_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_insco_TechId
            End Get
        End Property

        Public ReadOnly Property insinv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_curr_UniId
            End Get
        End Property

        Public ReadOnly Property FoglalasSzamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoglalasSzam
            End Get
        End Property

        Public ReadOnly Property PoziSzamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoziSzam
            End Get
        End Property

        ''' <summary>
        ''' Returns Rows.Count. Rows marked deleted remain in the collection until AcceptChanges, so
        ''' they are included in this count. Browsable(false) keeps the property out of property
        ''' grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer that returns the row at a zero-based position as the typed row. The cast
        ''' cannot fail, because NewRowFromBuilder makes every row of this table an
        ''' isvInsuranceInvoiceRow. An index outside 0 to Count minus 1 throws from the underlying
        ''' Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvInsuranceInvoiceRow
            Get
                Return CType(Me.Rows(index),isvInsuranceInvoiceRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row built by NewisvInsuranceInvoiceRow. A row that already belongs to a
        ''' table, including this one, is rejected by Rows.Add. A row whose key clashes with an
        ''' existing one fails the primary-key constraint.
        ''' </summary>
        Public Overloads Sub AddisvInsuranceInvoiceRow(ByVal row As isvInsuranceInvoiceRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and attaches a row in one call, taking a value for every column except
        ''' the key. Because the date parameters are not nullable, this overload cannot leave a date
        ''' column DBNull; use NewisvInsuranceInvoiceRow with the Set...Null methods for that.
        ''' </summary>
        Public Overloads Function AddisvInsuranceInvoiceRow(ByVal insinv_SysActive As Boolean, ByVal insinv_Name As String, ByVal insinv_Postcode As String, ByVal insinv_City As String, ByVal insinv_Address As String, ByVal insinv_country_UniId As Integer, ByVal insinv_MakeOutDate As Date, ByVal insinv_FulfilmentDateFrom As Date, ByVal insinv_FulfilmentDateTo As Date, ByVal insinv_DeadlineDate As Date, ByVal insinv_PaymentDate As Date, ByVal insinv_StornoDate As Date, ByVal insinv_Printed As Boolean, ByVal insinv_PrintCount As Integer, ByVal insinv_Storno As Boolean, ByVal insinv_Comment As String, ByVal insinv_StornoNumber As String, ByVal insinv_Number As String, ByVal insinv_office_TechId As Integer, ByVal insinv_user_TechId As Integer, ByVal insinv_payment_UniId As Integer, ByVal insinv_Price As Decimal, ByVal insinv_insco_TechId As Integer, ByVal insinv_curr_UniId As Integer, ByVal FoglalasSzam As String, ByVal PoziSzam As String) As isvInsuranceInvoiceRow
            ' NewRow applies the defaults from InitClass and draws the next auto-increment key at
            ' this point. On an empty, fresh table that key is -1.
            Dim rowisvInsuranceInvoiceRow As isvInsuranceInvoiceRow = CType(Me.NewRow,isvInsuranceInvoiceRow)
            ' The array order must match the column order in InitClass exactly: 27 slots for 27
            ' columns. The Nothing in slot 0 leaves the generated insinv_UniId in place. Every
            ' other slot overwrites the default with the argument, so, for example, passing 0 for
            ' insinv_curr_UniId replaces its default of 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, insinv_SysActive, insinv_Name, insinv_Postcode, insinv_City, insinv_Address, insinv_country_UniId, insinv_MakeOutDate, insinv_FulfilmentDateFrom, insinv_FulfilmentDateTo, insinv_DeadlineDate, insinv_PaymentDate, insinv_StornoDate, insinv_Printed, insinv_PrintCount, insinv_Storno, insinv_Comment, insinv_StornoNumber, insinv_Number, insinv_office_TechId, insinv_user_TechId, insinv_payment_UniId, insinv_Price, insinv_insco_TechId, insinv_curr_UniId, FoglalasSzam, PoziSzam}
            ' Assigning ItemArray writes all the values at once. Each value is converted to its
            ' column's type, which is trivial here because every parameter already has that type.
            rowisvInsuranceInvoiceRow.ItemArray = columnValuesArray
            ' Rows.Add checks the primary-key constraint. On a fresh table, two successive calls
            ' produce keys -1 and then -2, so they do not collide with each other.
            Me.Rows.Add(rowisvInsuranceInvoiceRow)
            Return rowisvInsuranceInvoiceRow
        End Function

        ''' <summary>
        ''' Looks the row up through the primary key that InitClass declares on insinv_UniId. The
        ''' lookup returns Nothing when no row has that key. For example, after two calls to
        ''' AddisvInsuranceInvoiceRow on a fresh table, FindByinsinv_UniId(-2) returns the second
        ''' row and FindByinsinv_UniId(5) returns Nothing.
        ''' </summary>
        Public Function FindByinsinv_UniId(ByVal insinv_UniId As Integer) As isvInsuranceInvoiceRow
            ' Rows.Find takes the key as an object array because a primary key can span several
            ' columns; this one has a single column, so the array has one element.
            Return CType(Me.Rows.Find(New Object() {insinv_UniId}),isvInsuranceInvoiceRow)
        End Function

        ''' <summary>
        ''' Makes the table usable in For Each by delegating to the Rows collection. Items come out
        ''' as objects typed as the row class, and adding or removing rows while the loop runs makes
        ''' the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the table's schema, meaning columns, defaults, constraints and auto-increment
        ''' settings, into a new typed table without the rows.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvInsuranceInvoiceDataTable = CType(MyBase.Clone,isvInsuranceInvoiceDataTable)
            ' InitVars rebinds every column field of the clone by name, so the typed Column
            ' properties and row accessors on the clone address the clone's own columns.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Supplies the typed instance that the base cloning machinery starts from. That instance
        ''' runs this class's constructor and so begins with the full column set.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvInsuranceInvoiceDataTable
        End Function

        ''' <summary>
        ''' Re-fetches every column field from the base Columns collection by its exact name. A name
        ''' that is not present leaves its field Nothing, and any typed property or row accessor
        ''' that uses that field then fails. A column renamed in InitClass therefore has to be
        ''' renamed here too.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninsinv_UniId = MyBase.Columns("insinv_UniId")
            Me.columninsinv_SysActive = MyBase.Columns("insinv_SysActive")
            Me.columninsinv_Name = MyBase.Columns("insinv_Name")
            Me.columninsinv_Postcode = MyBase.Columns("insinv_Postcode")
            Me.columninsinv_City = MyBase.Columns("insinv_City")
            Me.columninsinv_Address = MyBase.Columns("insinv_Address")
            Me.columninsinv_country_UniId = MyBase.Columns("insinv_country_UniId")
            Me.columninsinv_MakeOutDate = MyBase.Columns("insinv_MakeOutDate")
            Me.columninsinv_FulfilmentDateFrom = MyBase.Columns("insinv_FulfilmentDateFrom")
            Me.columninsinv_FulfilmentDateTo = MyBase.Columns("insinv_FulfilmentDateTo")
            Me.columninsinv_DeadlineDate = MyBase.Columns("insinv_DeadlineDate")
            Me.columninsinv_PaymentDate = MyBase.Columns("insinv_PaymentDate")
            Me.columninsinv_StornoDate = MyBase.Columns("insinv_StornoDate")
            Me.columninsinv_Printed = MyBase.Columns("insinv_Printed")
            Me.columninsinv_PrintCount = MyBase.Columns("insinv_PrintCount")
            Me.columninsinv_Storno = MyBase.Columns("insinv_Storno")
            Me.columninsinv_Comment = MyBase.Columns("insinv_Comment")
            Me.columninsinv_StornoNumber = MyBase.Columns("insinv_StornoNumber")
            Me.columninsinv_Number = MyBase.Columns("insinv_Number")
            Me.columninsinv_office_TechId = MyBase.Columns("insinv_office_TechId")
            Me.columninsinv_user_TechId = MyBase.Columns("insinv_user_TechId")
            Me.columninsinv_payment_UniId = MyBase.Columns("insinv_payment_UniId")
            Me.columninsinv_Price = MyBase.Columns("insinv_Price")
            Me.columninsinv_insco_TechId = MyBase.Columns("insinv_insco_TechId")
            Me.columninsinv_curr_UniId = MyBase.Columns("insinv_curr_UniId")
            Me.columnFoglalasSzam = MyBase.Columns("FoglalasSzam")
            Me.columnPoziSzam = MyBase.Columns("PoziSzam")
        End Sub

        ''' <summary>
        ''' Creates the 27 columns in a fixed order, then sets the key constraint, the
        ''' auto-increment settings and the defaults. Column order determines the positions in
        ''' ItemArray, which AddisvInsuranceInvoiceRow fills by position.
        ''' </summary>
        Private Sub InitClass()
            ' The Nothing argument means the column has no expression and holds stored values
            ' rather than computed ones. MappingType.Element writes each value as a child element
            ' when the table is serialized to XML.
            Me.columninsinv_UniId = New Global.System.Data.DataColumn("insinv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_UniId)
            Me.columninsinv_SysActive = New Global.System.Data.DataColumn("insinv_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_SysActive)
            Me.columninsinv_Name = New Global.System.Data.DataColumn("insinv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Name)
            Me.columninsinv_Postcode = New Global.System.Data.DataColumn("insinv_Postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Postcode)
            Me.columninsinv_City = New Global.System.Data.DataColumn("insinv_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_City)
            Me.columninsinv_Address = New Global.System.Data.DataColumn("insinv_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Address)
            Me.columninsinv_country_UniId = New Global.System.Data.DataColumn("insinv_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_country_UniId)
            ' The first date column. None of the six date columns is given a DefaultValue below,
            ' so each starts as DBNull in a new row.
            Me.columninsinv_MakeOutDate = New Global.System.Data.DataColumn("insinv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_MakeOutDate)
            Me.columninsinv_FulfilmentDateFrom = New Global.System.Data.DataColumn("insinv_FulfilmentDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_FulfilmentDateFrom)
            Me.columninsinv_FulfilmentDateTo = New Global.System.Data.DataColumn("insinv_FulfilmentDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_FulfilmentDateTo)
            Me.columninsinv_DeadlineDate = New Global.System.Data.DataColumn("insinv_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_DeadlineDate)
            Me.columninsinv_PaymentDate = New Global.System.Data.DataColumn("insinv_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_PaymentDate)
            Me.columninsinv_StornoDate = New Global.System.Data.DataColumn("insinv_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_StornoDate)
            Me.columninsinv_Printed = New Global.System.Data.DataColumn("insinv_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Printed)
            Me.columninsinv_PrintCount = New Global.System.Data.DataColumn("insinv_PrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_PrintCount)
            Me.columninsinv_Storno = New Global.System.Data.DataColumn("insinv_Storno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Storno)
            Me.columninsinv_Comment = New Global.System.Data.DataColumn("insinv_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Comment)
            Me.columninsinv_StornoNumber = New Global.System.Data.DataColumn("insinv_StornoNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_StornoNumber)
            Me.columninsinv_Number = New Global.System.Data.DataColumn("insinv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Number)
            Me.columninsinv_office_TechId = New Global.System.Data.DataColumn("insinv_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_office_TechId)
            Me.columninsinv_user_TechId = New Global.System.Data.DataColumn("insinv_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_user_TechId)
            Me.columninsinv_payment_UniId = New Global.System.Data.DataColumn("insinv_payment_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_payment_UniId)
            ' Price is Decimal to match the Decimal property and parameter types. Its default of
            ' 0D is set further down.
            Me.columninsinv_Price = New Global.System.Data.DataColumn("insinv_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Price)
            Me.columninsinv_insco_TechId = New Global.System.Data.DataColumn("insinv_insco_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_insco_TechId)
            Me.columninsinv_curr_UniId = New Global.System.Data.DataColumn("insinv_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_curr_UniId)
            ' The two columns without the insinv_ prefix are added last. They occupy positions 25
            ' and 26 of ItemArray, counting from zero.
            Me.columnFoglalasSzam = New Global.System.Data.DataColumn("FoglalasSzam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoglalasSzam)
            Me.columnPoziSzam = New Global.System.Data.DataColumn("PoziSzam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoziSzam)
            ' The final True marks this unique constraint as the primary key, which sets the
            ' table's PrimaryKey to insinv_UniId. That is what makes Rows.Find, and therefore
            ' FindByinsinv_UniId, work. The detail table also names its constraint "Constraint1",
            ' which is allowed because constraint names only have to be unique within one table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninsinv_UniId}, true))
            ' Auto-increment makes NewRow assign the key, so callers never supply it. This is why
            ' AddisvInsuranceInvoiceRow puts Nothing in the key slot.
            Me.columninsinv_UniId.AutoIncrement = true
            ' The seed of -1 together with the step of -1 below yields -1, -2, -3 and so on for
            ' new rows. These keys stay negative and so differ from any non-negative key already
            ' present in the table, for example one loaded from elsewhere.
            Me.columninsinv_UniId.AutoIncrementSeed = -1
            ' The step is applied after each generated value. Starting from the seed of -1, the
            ' third new row receives -3.
            Me.columninsinv_UniId.AutoIncrementStep = -1
            ' The key may never be DBNull. This is why the insinv_UniId getter has no DBNull
            ' handling and why the row class offers no Is or Set...Null method for it.
            Me.columninsinv_UniId.AllowDBNull = false
            Me.columninsinv_UniId.Unique = true
            ' A new row starts active. NewisvInsuranceInvoiceRow returns a row whose
            ' insinv_SysActive reads True until it is changed.
            Me.columninsinv_SysActive.DefaultValue = CType(true, Boolean)
            ' The four address-like string columns default to an empty string. A new row therefore
            ' reads "" from them instead of throwing on DBNull.
            Me.columninsinv_Name.DefaultValue = CType("", String)
            Me.columninsinv_Postcode.DefaultValue = CType("", String)
            Me.columninsinv_City.DefaultValue = CType("", String)
            Me.columninsinv_Address.DefaultValue = CType("", String)
            ' Id-like columns default to 0. A new row reads 0 for the country, office, user,
            ' payment and insco ids until they are set.
            Me.columninsinv_country_UniId.DefaultValue = CType(0, Integer)
            ' Printed defaults to False and PrintCount to 0, so a new row reads as never printed.
            Me.columninsinv_Printed.DefaultValue = CType(false, Boolean)
            Me.columninsinv_PrintCount.DefaultValue = CType(0, Integer)
            ' The Storno flag starts False, while insinv_StornoDate and insinv_StornoNumber have
            ' separate states: the date is DBNull and the number is an empty string.
            Me.columninsinv_Storno.DefaultValue = CType(false, Boolean)
            Me.columninsinv_Comment.DefaultValue = CType("", String)
            Me.columninsinv_StornoNumber.DefaultValue = CType("", String)
            Me.columninsinv_Number.DefaultValue = CType("", String)
            Me.columninsinv_office_TechId.DefaultValue = CType(0, Integer)
            Me.columninsinv_user_TechId.DefaultValue = CType(0, Integer)
            Me.columninsinv_payment_UniId.DefaultValue = CType(0, Integer)
            ' The Decimal default means a new row's insinv_Price reads 0 rather than throwing.
            Me.columninsinv_Price.DefaultValue = CType(0D, Decimal)
            Me.columninsinv_insco_TechId.DefaultValue = CType(0, Integer)
            ' Unlike the other id columns, insinv_curr_UniId defaults to 1. A row made by
            ' NewisvInsuranceInvoiceRow and never touched reads 1 here but 0 for the country,
            ' office, user, payment and insco ids.
            Me.columninsinv_curr_UniId.DefaultValue = CType(1, Integer)
        End Sub

        ''' <summary>
        ''' Returns a detached row carrying the defaults above and a freshly drawn key. The row is
        ''' not part of the table until it is passed to AddisvInsuranceInvoiceRow. The key is drawn
        ''' at creation, so creating two rows and adding only the second leaves that row with key -2
        ''' on a fresh table.
        ''' </summary>
        Public Function NewisvInsuranceInvoiceRow() As isvInsuranceInvoiceRow
            Return CType(Me.NewRow,isvInsuranceInvoiceRow)
        End Function

        ''' <summary>
        ''' Every NewRow call on this table comes through here. This is what makes each row an
        ''' isvInsuranceInvoiceRow and keeps the casts in Item, FindByinsinv_UniId and
        ''' NewisvInsuranceInvoiceRow from failing.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInsuranceInvoiceRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds, consistent with the instances
        ''' NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInsuranceInvoiceRow)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row from the collection entirely instead of marking it deleted.
        ''' Its pending changes are lost, and a later save will not see it as a deletion; Delete on
        ''' the row is the call that keeps it for that purpose.
        ''' </summary>
        Public Sub RemoveisvInsuranceInvoiceRow(ByVal row As isvInsuranceInvoiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class isvInsuranceInvoiceRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the owning table in its typed form, so each property can reach its column object
        ''' without casting Table on every access.
        ''' </summary>
        Private tableisvInsuranceInvoice As isvInsuranceInvoiceDataTable

        ''' <summary>
        ''' Friend, so code outside the assembly cannot construct rows and must go through the
        ''' table's NewRow. The cast below succeeds because only this table's NewRowFromBuilder
        ''' calls the constructor.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInsuranceInvoice = CType(Me.Table,isvInsuranceInvoiceDataTable)
        End Sub

        ''' <summary>
        ''' The key property. Reading it needs no DBNull guard because the column forbids nulls.
        ''' Setting it on an attached row to a value another row already has fails the primary-key
        ''' constraint while EnforceConstraints is on.
        ''' </summary>
        Public Property insinv_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInsuranceInvoice.insinv_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvInsuranceInvoice.insinv_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This is the pattern every nullable getter in this DataSet follows. The indexer returns
        ''' DBNull.Value for a null field, the CType to Boolean then throws InvalidCastException,
        ''' and the getter rethrows that as a StrongTypingException with the original as inner
        ''' exception. Callers check Isinsinv_SysActiveNull first when the field may be null.
        ''' </summary>
        Public Property insinv_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The setter writes through the row indexer, which records the change in the row's
                ' current version and checks the value against the column's type.
                Me(Me.tableisvInsuranceInvoice.insinv_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Because the column defaults to "", a new row reads an empty string here. The getter
        ''' throws only after Setinsinv_NameNull has been called or a DBNull has been stored by
        ''' other means.
        ''' </summary>
        Public Property insinv_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInsuranceInvoice.insinv_NameColumn) = value
            End Set
        End Property

        Public Property insinv_Postcode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInsuranceInvoice.insinv_PostcodeColumn) = value
            End Set
        End Property

        Public Property insinv_City() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInsuranceInvoice.insinv_CityColumn) = value
            End Set
        End Property

        Public Property insinv_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInsuranceInvoice.insinv_AddressColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to 0 in a new row. The value is an id stored with no link to istCountry in this
        ''' schema, so nothing checks that a matching country row exists.
        ''' </summary>
        Public Property insinv_country_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvInsuranceInvoice.insinv_country_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This column has no default. Reading it straight after NewisvInsuranceInvoiceRow throws a
        ''' StrongTypingException, so check Isinsinv_MakeOutDateNull or set the date first.
        ''' </summary>
        Public Property insinv_MakeOutDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvInsuranceInvoice.insinv_MakeOutDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other dates, this starts as DBNull. Nothing in the schema requires it to be
        ''' earlier than insinv_FulfilmentDateTo, so any ordering rule has to be enforced by
        ''' callers.
        ''' </summary>
        Public Property insinv_FulfilmentDateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateFromColumn) = value
            End Set
        End Property

        Public Property insinv_FulfilmentDateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateToColumn) = value
            End Set
        End Property

        Public Property insinv_DeadlineDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvInsuranceInvoice.insinv_DeadlineDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts as DBNull, and stays DBNull until set.
        ''' </summary>
        Public Property insinv_PaymentDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvInsuranceInvoice.insinv_PaymentDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This date is independent of the insinv_Storno flag. Setting the flag to True does not
        ''' fill this date, and setting the date does not change the flag.
        ''' </summary>
        Public Property insinv_StornoDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvInsuranceInvoice.insinv_StornoDateColumn) = value
            End Set
        End Property

        Public Property insinv_Printed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvInsuranceInvoice.insinv_PrintedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to 0 in a new row. Nothing here increments it or ties it to insinv_Printed;
        ''' both are plain stored values.
        ''' </summary>
        Public Property insinv_PrintCount() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvInsuranceInvoice.insinv_PrintCountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The flag starts False through its default. Like every non-key column, it can still be
        ''' forced to DBNull with Setinsinv_StornoNull, after which this getter throws.
        ''' </summary>
        Public Property insinv_Storno() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_StornoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvInsuranceInvoice.insinv_StornoColumn) = value
            End Set
        End Property

        Public Property insinv_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInsuranceInvoice.insinv_CommentColumn) = value
            End Set
        End Property

        Public Property insinv_StornoNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_StornoNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInsuranceInvoice.insinv_StornoNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to "", so reading it on a new row yields an empty string, not DBNull.
        ''' </summary>
        Public Property insinv_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInsuranceInvoice.insinv_NumberColumn) = value
            End Set
        End Property

        Public Property insinv_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvInsuranceInvoice.insinv_office_TechIdColumn) = value
            End Set
        End Property

        Public Property insinv_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvInsuranceInvoice.insinv_user_TechIdColumn) = value
            End Set
        End Property

        Public Property insinv_payment_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_payment_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvInsuranceInvoice.insinv_payment_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored Decimal, 0 in a new row. It is not computed from the detail rows'
        ''' prices: the column has no expression.
        ''' </summary>
        Public Property insinv_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvInsuranceInvoice.insinv_PriceColumn) = value
            End Set
        End Property

        Public Property insinv_insco_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_insco_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvInsuranceInvoice.insinv_insco_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads 1 in a new row because of the column default, unlike the other id properties,
        ''' which read 0.
        ''' </summary>
        Public Property insinv_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvInsuranceInvoice.insinv_curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No default, so this getter throws on a fresh row until a value is assigned.
        ''' AddisvInsuranceInvoiceRow always assigns one, though that value may itself be Nothing.
        ''' </summary>
        Public Property FoglalasSzam() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.FoglalasSzamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInsuranceInvoice.FoglalasSzamColumn) = value
            End Set
        End Property

        Public Property PoziSzam() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsuranceInvoice.PoziSzamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInsuranceInvoice.PoziSzamColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull tests the field for DBNull without the cast that makes the getter throw, so this
        ''' is the safe check before reading insinv_SysActive.
        ''' </summary>
        Public Function Isinsinv_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which is allowed because every non-key column keeps the default
        ''' AllowDBNull of True. Afterwards the matching getter throws until a real value is written
        ''' again.
        ''' </summary>
        Public Sub Setinsinv_SysActiveNull()
            Me(Me.tableisvInsuranceInvoice.insinv_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_NameColumn)
        End Function

        Public Sub Setinsinv_NameNull()
            Me(Me.tableisvInsuranceInvoice.insinv_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PostcodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_PostcodeColumn)
        End Function

        Public Sub Setinsinv_PostcodeNull()
            Me(Me.tableisvInsuranceInvoice.insinv_PostcodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_CityColumn)
        End Function

        Public Sub Setinsinv_CityNull()
            Me(Me.tableisvInsuranceInvoice.insinv_CityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_AddressColumn)
        End Function

        Public Sub Setinsinv_AddressNull()
            Me(Me.tableisvInsuranceInvoice.insinv_AddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_country_UniIdColumn)
        End Function

        Public Sub Setinsinv_country_UniIdNull()
            Me(Me.tableisvInsuranceInvoice.insinv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True for every new row until a date is set, because this column has no default.
        ''' </summary>
        Public Function Isinsinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_MakeOutDateColumn)
        End Function

        Public Sub Setinsinv_MakeOutDateNull()
            Me(Me.tableisvInsuranceInvoice.insinv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_FulfilmentDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateFromColumn)
        End Function

        Public Sub Setinsinv_FulfilmentDateFromNull()
            Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_FulfilmentDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateToColumn)
        End Function

        Public Sub Setinsinv_FulfilmentDateToNull()
            Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_DeadlineDateColumn)
        End Function

        Public Sub Setinsinv_DeadlineDateNull()
            Me(Me.tableisvInsuranceInvoice.insinv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_PaymentDateColumn)
        End Function

        Public Sub Setinsinv_PaymentDateNull()
            Me(Me.tableisvInsuranceInvoice.insinv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_StornoDateColumn)
        End Function

        Public Sub Setinsinv_StornoDateNull()
            Me(Me.tableisvInsuranceInvoice.insinv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_PrintedColumn)
        End Function

        Public Sub Setinsinv_PrintedNull()
            Me(Me.tableisvInsuranceInvoice.insinv_PrintedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_PrintCountColumn)
        End Function

        Public Sub Setinsinv_PrintCountNull()
            Me(Me.tableisvInsuranceInvoice.insinv_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_StornoColumn)
        End Function

        Public Sub Setinsinv_StornoNull()
            Me(Me.tableisvInsuranceInvoice.insinv_StornoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_CommentColumn)
        End Function

        Public Sub Setinsinv_CommentNull()
            Me(Me.tableisvInsuranceInvoice.insinv_CommentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_StornoNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_StornoNumberColumn)
        End Function

        Public Sub Setinsinv_StornoNumberNull()
            Me(Me.tableisvInsuranceInvoice.insinv_StornoNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_NumberColumn)
        End Function

        Public Sub Setinsinv_NumberNull()
            Me(Me.tableisvInsuranceInvoice.insinv_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_office_TechIdColumn)
        End Function

        Public Sub Setinsinv_office_TechIdNull()
            Me(Me.tableisvInsuranceInvoice.insinv_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_user_TechIdColumn)
        End Function

        Public Sub Setinsinv_user_TechIdNull()
            Me(Me.tableisvInsuranceInvoice.insinv_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_payment_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_payment_UniIdColumn)
        End Function

        Public Sub Setinsinv_payment_UniIdNull()
            Me(Me.tableisvInsuranceInvoice.insinv_payment_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_PriceColumn)
        End Function

        Public Sub Setinsinv_PriceNull()
            Me(Me.tableisvInsuranceInvoice.insinv_PriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_insco_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_insco_TechIdColumn)
        End Function

        Public Sub Setinsinv_insco_TechIdNull()
            Me(Me.tableisvInsuranceInvoice.insinv_insco_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.insinv_curr_UniIdColumn)
        End Function

        Public Sub Setinsinv_curr_UniIdNull()
            Me(Me.tableisvInsuranceInvoice.insinv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFoglalasSzamNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.FoglalasSzamColumn)
        End Function

        Public Sub SetFoglalasSzamNull()
            Me(Me.tableisvInsuranceInvoice.FoglalasSzamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoziSzamNull() As Boolean
            Return Me.IsNull(Me.tableisvInsuranceInvoice.PoziSzamColumn)
        End Function

        Public Sub SetPoziSzamNull()
            Me(Me.tableisvInsuranceInvoice.PoziSzamColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istInsuranceInvoiceDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Holds the detail table's key column, which is configured like the invoice key:
        ''' auto-incremented from -1 in steps of -1 and marked as the primary key.
        ''' </summary>
        Private columninsinvdet_UniId As Global.System.Data.DataColumn
        Private columninsinvdet_TechId As Global.System.Data.DataColumn
        Private columninsinvdet_SysActive As Global.System.Data.DataColumn
        ''' <summary>
        ''' The column for insinvdet_insinv_UniId is a plain integer with no default and no relation
        ''' defined in this schema, so a detail row may hold any value here, including DBNull.
        ''' </summary>
        Private columninsinvdet_insinv_UniId As Global.System.Data.DataColumn
        Private columninsinvdet_InsNumber As Global.System.Data.DataColumn
        Private columninsinvdet_Price As Global.System.Data.DataColumn
        Private columninsinvdet_Amount As Global.System.Data.DataColumn
        Private columninsinvdet_Name As Global.System.Data.DataColumn
        ''' <summary>
        ''' The column for insinvdet_SumPrice is created without an expression, so it does not
        ''' follow insinvdet_Price and insinvdet_Amount automatically.
        ''' </summary>
        Private columninsinvdet_SumPrice As Global.System.Data.DataColumn
        Private columninsinvdet_Constant As Global.System.Data.DataColumn
        Private columninsinvdet_ins_UniId As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name that the DataSet's InitVars looks up, then builds the columns, key and
        ''' defaults inside an initialization bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istInsuranceInvoiceDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property insinvdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_UniId
            End Get
        End Property

        Public ReadOnly Property insinvdet_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_TechId
            End Get
        End Property

        Public ReadOnly Property insinvdet_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_SysActive
            End Get
        End Property

        Public ReadOnly Property insinvdet_insinv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_insinv_UniId
            End Get
        End Property

        Public ReadOnly Property insinvdet_InsNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_InsNumber
            End Get
        End Property

        Public ReadOnly Property insinvdet_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_Price
            End Get
        End Property

        Public ReadOnly Property insinvdet_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_Amount
            End Get
        End Property

        Public ReadOnly Property insinvdet_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_Name
            End Get
        End Property

        Public ReadOnly Property insinvdet_SumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_SumPrice
            End Get
        End Property

        Public ReadOnly Property insinvdet_ConstantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_Constant
            End Get
        End Property

        Public ReadOnly Property insinvdet_ins_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinvdet_ins_UniId
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access. The cast is safe because NewRowFromBuilder makes all rows
        ''' istInsuranceInvoiceDetailRow; an out-of-range index throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceInvoiceDetailRow
            Get
                Return CType(Me.Rows(index),istInsuranceInvoiceDetailRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row made by NewistInsuranceInvoiceDetailRow. Rows.Add rejects a row that
        ''' already belongs to a table and enforces the key constraint.
        ''' </summary>
        Public Overloads Sub AddistInsuranceInvoiceDetailRow(ByVal row As istInsuranceInvoiceDetailRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and attaches a detail row from a value for every column except the key. Because
        ''' every parameter is a non-nullable value or a string, none of the value-type columns can
        ''' be left DBNull through this overload.
        ''' </summary>
        Public Overloads Function AddistInsuranceInvoiceDetailRow(ByVal insinvdet_TechId As Integer, ByVal insinvdet_SysActive As Boolean, ByVal insinvdet_insinv_UniId As Integer, ByVal insinvdet_InsNumber As String, ByVal insinvdet_Price As Decimal, ByVal insinvdet_Amount As Integer, ByVal insinvdet_Name As String, ByVal insinvdet_SumPrice As Decimal, ByVal insinvdet_Constant As String, ByVal insinvdet_ins_UniId As Integer) As istInsuranceInvoiceDetailRow
            Dim rowistInsuranceInvoiceDetailRow As istInsuranceInvoiceDetailRow = CType(Me.NewRow,istInsuranceInvoiceDetailRow)
            ' There are 11 slots for 11 columns, in InitClass order. Nothing in slot 0 keeps the
            ' auto-increment insinvdet_UniId from NewRow, and the other slots replace the
            ' defaults. For example, passing 0 for insinvdet_Amount overrides its default of 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, insinvdet_TechId, insinvdet_SysActive, insinvdet_insinv_UniId, insinvdet_InsNumber, insinvdet_Price, insinvdet_Amount, insinvdet_Name, insinvdet_SumPrice, insinvdet_Constant, insinvdet_ins_UniId}
            rowistInsuranceInvoiceDetailRow.ItemArray = columnValuesArray
            ' On a fresh table the first row added here gets insinvdet_UniId -1 and the next gets
            ' -2.
            Me.Rows.Add(rowistInsuranceInvoiceDetailRow)
            Return rowistInsuranceInvoiceDetailRow
        End Function

        ''' <summary>
        ''' Works because InitClass declares insinvdet_UniId as the primary key, and returns Nothing
        ''' when no row has the given key.
        ''' </summary>
        Public Function FindByinsinvdet_UniId(ByVal insinvdet_UniId As Integer) As istInsuranceInvoiceDetailRow
            Return CType(Me.Rows.Find(New Object() {insinvdet_UniId}),istInsuranceInvoiceDetailRow)
        End Function

        ''' <summary>
        ''' Lets For Each run over the rows. Changing the collection during the loop makes the
        ''' enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Returns a schema-only copy, typed as this class, with InitVars rebinding its column
        ''' fields to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istInsuranceInvoiceDetailDataTable = CType(MyBase.Clone,istInsuranceInvoiceDetailDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Supplies the typed instance that base cloning starts from. Its constructor builds the
        ''' full column set.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istInsuranceInvoiceDetailDataTable
        End Function

        ''' <summary>
        ''' Rebinds the 11 column fields by exact name. A missing name leaves its field Nothing, so
        ''' any column renamed in InitClass must be renamed here too.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninsinvdet_UniId = MyBase.Columns("insinvdet_UniId")
            Me.columninsinvdet_TechId = MyBase.Columns("insinvdet_TechId")
            Me.columninsinvdet_SysActive = MyBase.Columns("insinvdet_SysActive")
            Me.columninsinvdet_insinv_UniId = MyBase.Columns("insinvdet_insinv_UniId")
            Me.columninsinvdet_InsNumber = MyBase.Columns("insinvdet_InsNumber")
            Me.columninsinvdet_Price = MyBase.Columns("insinvdet_Price")
            Me.columninsinvdet_Amount = MyBase.Columns("insinvdet_Amount")
            Me.columninsinvdet_Name = MyBase.Columns("insinvdet_Name")
            Me.columninsinvdet_SumPrice = MyBase.Columns("insinvdet_SumPrice")
            Me.columninsinvdet_Constant = MyBase.Columns("insinvdet_Constant")
            Me.columninsinvdet_ins_UniId = MyBase.Columns("insinvdet_ins_UniId")
        End Sub

        ''' <summary>
        ''' Builds the 11 columns in ItemArray order, then the key and four defaults. Only the first
        ''' column is constrained; the rest accept DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columninsinvdet_UniId = New Global.System.Data.DataColumn("insinvdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_UniId)
            Me.columninsinvdet_TechId = New Global.System.Data.DataColumn("insinvdet_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_TechId)
            Me.columninsinvdet_SysActive = New Global.System.Data.DataColumn("insinvdet_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_SysActive)
            Me.columninsinvdet_insinv_UniId = New Global.System.Data.DataColumn("insinvdet_insinv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_insinv_UniId)
            Me.columninsinvdet_InsNumber = New Global.System.Data.DataColumn("insinvdet_InsNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_InsNumber)
            Me.columninsinvdet_Price = New Global.System.Data.DataColumn("insinvdet_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Price)
            Me.columninsinvdet_Amount = New Global.System.Data.DataColumn("insinvdet_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Amount)
            Me.columninsinvdet_Name = New Global.System.Data.DataColumn("insinvdet_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Name)
            Me.columninsinvdet_SumPrice = New Global.System.Data.DataColumn("insinvdet_SumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_SumPrice)
            Me.columninsinvdet_Constant = New Global.System.Data.DataColumn("insinvdet_Constant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_Constant)
            Me.columninsinvdet_ins_UniId = New Global.System.Data.DataColumn("insinvdet_ins_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinvdet_ins_UniId)
            ' The True argument makes insinvdet_UniId the primary key, which gives
            ' FindByinsinvdet_UniId its index. The constraint name repeats the invoice table's,
            ' which is allowed because names only need to be unique per table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninsinvdet_UniId}, true))
            ' With auto-increment, a seed of -1 and a step of -1, new detail rows receive -1, -2,
            ' -3 and so on, keys that stay negative.
            Me.columninsinvdet_UniId.AutoIncrement = true
            Me.columninsinvdet_UniId.AutoIncrementSeed = -1
            Me.columninsinvdet_UniId.AutoIncrementStep = -1
            ' Forbids DBNull in the key, which is why its getter has no DBNull guard and why no
            ' Set...Null method exists for it.
            Me.columninsinvdet_UniId.AllowDBNull = false
            Me.columninsinvdet_UniId.Unique = true
            ' insinvdet_InsNumber reads "" on a new row. insinvdet_Name and insinvdet_Constant
            ' have no default and read DBNull.
            Me.columninsinvdet_InsNumber.DefaultValue = CType("", String)
            Me.columninsinvdet_Price.DefaultValue = CType(0D, Decimal)
            ' A new detail row counts one unit. This is the only column in the DataSet whose
            ' integer default is 1 apart from the invoice table's currency id.
            Me.columninsinvdet_Amount.DefaultValue = CType(1, Integer)
            ' insinvdet_SumPrice is a stored value, not a formula. A row with insinvdet_Price 2500
            ' and insinvdet_Amount 2 still reads 0 here unless the caller writes 5000 itself.
            Me.columninsinvdet_SumPrice.DefaultValue = CType(0D, Decimal)
        End Sub

        ''' <summary>
        ''' Returns a detached row with the defaults applied and a new negative key already drawn.
        ''' It must be passed to AddistInsuranceInvoiceDetailRow to join the table.
        ''' </summary>
        Public Function NewistInsuranceInvoiceDetailRow() As istInsuranceInvoiceDetailRow
            Return CType(Me.NewRow,istInsuranceInvoiceDetailRow)
        End Function

        ''' <summary>
        ''' Every NewRow call on this table is routed here, so all its rows are of the typed detail
        ''' row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInsuranceInvoiceDetailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInsuranceInvoiceDetailRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted, so a later save does not see it
        ''' as a deletion.
        ''' </summary>
        Public Sub RemoveistInsuranceInvoiceDetailRow(ByVal row As istInsuranceInvoiceDetailRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istInsuranceInvoiceDetailRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the typed owning table so property accessors can reach their column objects
        ''' without a cast on each call.
        ''' </summary>
        Private tableistInsuranceInvoiceDetail As istInsuranceInvoiceDetailDataTable

        ''' <summary>
        ''' Called only from the detail table's NewRowFromBuilder, which is why the cast of Table to
        ''' the detail table type holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceInvoiceDetail = CType(Me.Table,istInsuranceInvoiceDetailDataTable)
        End Sub

        ''' <summary>
        ''' The key is never DBNull, so it is read with a plain cast. Setting it to a value another
        ''' attached row already has fails the primary-key constraint.
        ''' </summary>
        Public Property insinvdet_UniId() As Integer
            Get
                Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' insinvdet_TechId has no default. A fresh row throws StrongTypingException here until it
        ''' is set, so check Isinsinvdet_TechIdNull first.
        ''' </summary>
        Public Property insinvdet_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike insinv_SysActive in the invoice table, this flag has no default. A new detail row
        ''' reads DBNull, and this getter throws until the flag is set.
        ''' </summary>
        Public Property insinvdet_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Holds an integer with no default and no relation in this schema. It starts as DBNull,
        ''' and nothing checks that any invoice row carries the same value.
        ''' </summary>
        Public Property insinvdet_insinv_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_insinv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_insinv_UniIdColumn) = value
            End Set
        End Property

        Public Property insinvdet_InsNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_InsNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_InsNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads 0 on a new row through the column default. The value is stored independently of
        ''' insinvdet_SumPrice.
        ''' </summary>
        Public Property insinvdet_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_PriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads 1 on a new row through the column default. Negative or zero amounts are not
        ''' prevented by the schema.
        ''' </summary>
        Public Property insinvdet_Amount() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_AmountColumn) = value
            End Set
        End Property

        Public Property insinvdet_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads 0 on a new row. Changing insinvdet_Price or insinvdet_Amount later does not update
        ''' it.
        ''' </summary>
        Public Property insinvdet_SumPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_SumPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_SumPriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' insinvdet_Constant has no default, so a fresh row throws here until a string is stored.
        ''' </summary>
        Public Property insinvdet_Constant() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_ConstantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_ConstantColumn) = value
            End Set
        End Property

        Public Property insinvdet_ins_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceInvoiceDetail.insinvdet_ins_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceInvoiceDetail.insinvdet_ins_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests for DBNull directly, so it is safe to call before reading insinvdet_TechId.
        ''' </summary>
        Public Function Isinsinvdet_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceInvoiceDetail.insinvdet_TechIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which is allowed for every non-key detail column because none changes
        ''' AllowDBNull from its default of True.
        ''' </summary>
        Public Sub Setinsinvdet_TechIdNull()
            Me(Me.tableistInsuranceInvoiceDetail.insinvdet_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceInvoiceDetail.insinvdet_SysActiveColumn)
        End Function

        Public Sub Setinsinvdet_SysActiveNull()
            Me(Me.tableistInsuranceInvoiceDetail.insinvdet_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_insinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceInvoiceDetail.insinvdet_insinv_UniIdColumn)
        End Function

        Public Sub Setinsinvdet_insinv_UniIdNull()
            Me(Me.tableistInsuranceInvoiceDetail.insinvdet_insinv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_InsNumberNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceInvoiceDetail.insinvdet_InsNumberColumn)
        End Function

        Public Sub Setinsinvdet_InsNumberNull()
            Me(Me.tableistInsuranceInvoiceDetail.insinvdet_InsNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceInvoiceDetail.insinvdet_PriceColumn)
        End Function

        Public Sub Setinsinvdet_PriceNull()
            Me(Me.tableistInsuranceInvoiceDetail.insinvdet_PriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceInvoiceDetail.insinvdet_AmountColumn)
        End Function

        Public Sub Setinsinvdet_AmountNull()
            Me(Me.tableistInsuranceInvoiceDetail.insinvdet_AmountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceInvoiceDetail.insinvdet_NameColumn)
        End Function

        Public Sub Setinsinvdet_NameNull()
            Me(Me.tableistInsuranceInvoiceDetail.insinvdet_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns False on a new row because of the 0 default. It becomes True only after an
        ''' explicit DBNull is stored.
        ''' </summary>
        Public Function Isinsinvdet_SumPriceNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceInvoiceDetail.insinvdet_SumPriceColumn)
        End Function

        Public Sub Setinsinvdet_SumPriceNull()
            Me(Me.tableistInsuranceInvoiceDetail.insinvdet_SumPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_ConstantNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceInvoiceDetail.insinvdet_ConstantColumn)
        End Function

        Public Sub Setinsinvdet_ConstantNull()
            Me(Me.tableistInsuranceInvoiceDetail.insinvdet_ConstantColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_ins_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceInvoiceDetail.insinvdet_ins_UniIdColumn)
        End Function

        Public Sub Setinsinvdet_ins_UniIdNull()
            Me(Me.tableistInsuranceInvoiceDetail.insinvdet_ins_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCountryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The country table's two columns have no constraint, key or default. Any number of rows
        ''' with the same country_UniId may exist, and either field may be DBNull.
        ''' </summary>
        Private columncountry_UniId As Global.System.Data.DataColumn
        Private columncountry_NameHun As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name that the DataSet's InitVars looks up, then builds the two columns
        ''' inside an initialization bracket.
        ''' </summary>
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

        ''' <summary>
        ''' Counts all rows, including those marked deleted and not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access. The cast holds because NewRowFromBuilder only produces
        ''' istCountryRow instances.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index),istCountryRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row from NewistCountryRow. With no constraints on this table, only a row that
        ''' already belongs to a table is rejected.
        ''' </summary>
        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Unlike the two keyed tables, this overload takes the id explicitly, because
        ''' country_UniId is not auto-incremented. The values go into ItemArray in column order.
        ''' </summary>
        Public Overloads Function AddistCountryRow(ByVal country_UniId As Integer, ByVal country_NameHun As String) As istCountryRow
            Dim rowistCountryRow As istCountryRow = CType(Me.NewRow,istCountryRow)
            ' Both slots carry caller values, with country_UniId first to match the order in
            ' InitClass.
            Dim columnValuesArray() As Object = New Object() {country_UniId, country_NameHun}
            rowistCountryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCountryRow)
            Return rowistCountryRow
        End Function

        ''' <summary>
        ''' Enumerates the rows so For Each can walk the table. This and Select are the ways to
        ''' locate a row, since there is no key to search by.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Returns a schema-only typed copy with its column fields rebound by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone,istCountryDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Provides the typed instance used by base cloning.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCountryDataTable
        End Function

        ''' <summary>
        ''' Rebinds both column fields by name, leaving a field Nothing if its column is missing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
        End Sub

        ''' <summary>
        ''' Adds the two columns without constraints or defaults, so every new row holds DBNull in
        ''' both until values are set.
        ''' </summary>
        Private Sub InitClass()
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New Global.System.Data.DataColumn("country_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both fields DBNull. Both getters throw until values are
        ''' stored.
        ''' </summary>
        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow,istCountryRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates an istCountryRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCountryRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCountryRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor.
        ''' </summary>
        Private tableistCountry As istCountryDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table,istCountryDataTable)
        End Sub

        ''' <summary>
        ''' Even the id may be DBNull, since no constraint forbids it. The getter turns that case
        ''' into a StrongTypingException, so call Iscountry_UniIdNull first when the row may not be
        ''' filled.
        ''' </summary>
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
        ''' Reads the stored string and throws StrongTypingException if the field is DBNull.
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
        ''' Safe DBNull test for the id. It can return True on this table because nothing makes the
        ''' column required.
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

    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The user table has three columns and no key. Rows are matched by user_UniId or
        ''' user_TechId only through iteration or Select, and duplicates are not rejected.
        ''' </summary>
        Private columnuser_UniId As Global.System.Data.DataColumn
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name that InitVars expects, then builds the three columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property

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
        ''' Counts every row, including those marked deleted and not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed access by zero-based position. An out-of-range index throws from the Rows
        ''' collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index),istUserRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row created by NewistUserRow. No uniqueness is checked on this table.
        ''' </summary>
        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes both ids and the name explicitly and writes them into ItemArray in column order.
        ''' </summary>
        Public Overloads Function AddistUserRow(ByVal user_UniId As Integer, ByVal user_TechId As Integer, ByVal user_Name As String) As istUserRow
            Dim rowistUserRow As istUserRow = CType(Me.NewRow,istUserRow)
            Dim columnValuesArray() As Object = New Object() {user_UniId, user_TechId, user_Name}
            rowistUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistUserRow)
            Return rowistUserRow
        End Function

        ''' <summary>
        ''' Enumerates the rows for For Each. Changing the collection during the loop throws.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only typed copy whose column fields InitVars rebinds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed instance for base cloning.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function

        ''' <summary>
        ''' Rebinds the three column fields by exact name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnuser_UniId = MyBase.Columns("user_UniId")
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub

        ''' <summary>
        ''' Three plain columns, all nullable and without defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columnuser_UniId = New Global.System.Data.DataColumn("user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_UniId)
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every field DBNull.
        ''' </summary>
        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow,istUserRow)
        End Function

        ''' <summary>
        ''' Ensures each row this table creates is an istUserRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function

        ''' <summary>
        ''' Drops the row from the table rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owning table cached by the constructor.
        ''' </summary>
        Private tableistUser As istUserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when the id is DBNull, which is the state of every new row
        ''' in this table.
        ''' </summary>
        Public Property user_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistUser.user_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull handling as user_UniId. The two ids are independent columns, and nothing
        ''' here keeps them consistent.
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

        ''' <summary>
        ''' Throws StrongTypingException on DBNull. Call Isuser_NameNull first when the name may be
        ''' missing.
        ''' </summary>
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
        ''' Safe DBNull check before reading user_UniId.
        ''' </summary>
        Public Function Isuser_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clears the id to DBNull, which this table permits because it has no key.
        ''' </summary>
        Public Sub Setuser_UniIdNull()
            Me(Me.tableistUser.user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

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

    Partial Public Class istOfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The office table has seven columns, all strings except the two integer ids, with no key,
        ''' constraint or default.
        ''' </summary>
        Private columnoffice_UniId As Global.System.Data.DataColumn
        Private columnoffice_TechId As Global.System.Data.DataColumn
        Private columnoffice_Name As Global.System.Data.DataColumn
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        Private columnoffice_City As Global.System.Data.DataColumn
        Private columnoffice_Address As Global.System.Data.DataColumn
        Private columnoffice_NorrivikCode As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name used by the DataSet's InitVars, then creates the columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istOffice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_UniId
            End Get
        End Property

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

        Public ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property

        Public ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property

        Public ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property

        Public ReadOnly Property office_NorrivikCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NorrivikCode
            End Get
        End Property

        ''' <summary>
        ''' Counts every row, including those marked deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access, safe to cast because of NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index),istOfficeRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row created by NewistOfficeRow.
        ''' </summary>
        Public Overloads Sub AddistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Writes all seven values, ids included, into ItemArray in InitClass order, and adds the
        ''' row. Since no key exists, duplicates are accepted.
        ''' </summary>
        Public Overloads Function AddistOfficeRow(ByVal office_UniId As Integer, ByVal office_TechId As Integer, ByVal office_Name As String, ByVal office_PostCode As String, ByVal office_City As String, ByVal office_Address As String, ByVal office_NorrivikCode As String) As istOfficeRow
            Dim rowistOfficeRow As istOfficeRow = CType(Me.NewRow,istOfficeRow)
            Dim columnValuesArray() As Object = New Object() {office_UniId, office_TechId, office_Name, office_PostCode, office_City, office_Address, office_NorrivikCode}
            rowistOfficeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistOfficeRow)
            Return rowistOfficeRow
        End Function

        ''' <summary>
        ''' Enumerates rows for For Each or manual lookup.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only typed copy with its column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone,istOfficeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed instance for base cloning.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOfficeDataTable
        End Function

        ''' <summary>
        ''' Rebinds all seven column fields by exact name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnoffice_UniId = MyBase.Columns("office_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
            Me.columnoffice_NorrivikCode = MyBase.Columns("office_NorrivikCode")
        End Sub

        ''' <summary>
        ''' Seven nullable columns without defaults. Their order sets the positions that
        ''' AddistOfficeRow fills.
        ''' </summary>
        Private Sub InitClass()
            Me.columnoffice_UniId = New Global.System.Data.DataColumn("office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_UniId)
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columnoffice_PostCode = New Global.System.Data.DataColumn("office_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PostCode)
            Me.columnoffice_City = New Global.System.Data.DataColumn("office_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_City)
            Me.columnoffice_Address = New Global.System.Data.DataColumn("office_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Address)
            Me.columnoffice_NorrivikCode = New Global.System.Data.DataColumn("office_NorrivikCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_NorrivikCode)
        End Sub

        ''' <summary>
        ''' Returns a detached row with all seven fields DBNull.
        ''' </summary>
        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow,istOfficeRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table an istOfficeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istOfficeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istOfficeRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istOfficeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed reference to the owning table.
        ''' </summary>
        Private tableistOffice As istOfficeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException if the id is DBNull. New rows start that way, because the
        ''' column has no default.
        ''' </summary>
        Public Property office_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistOffice.office_UniIdColumn) = value
            End Set
        End Property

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

        Public Property office_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistOffice.office_PostCodeColumn) = value
            End Set
        End Property

        Public Property office_City() As String
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistOffice.office_CityColumn) = value
            End Set
        End Property

        Public Property office_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistOffice.office_AddressColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' office_NorrivikCode is a string column like the other address fields and follows the
        ''' same rule: it reads DBNull until it is set.
        ''' </summary>
        Public Property office_NorrivikCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_NorrivikCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistOffice.office_NorrivikCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the id for DBNull without casting, avoiding the getter's exception.
        ''' </summary>
        Public Function Isoffice_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_UniIdColumn)
        End Function

        ''' <summary>
        ''' Sets the id to DBNull, which is allowed because the column keeps AllowDBNull True.
        ''' </summary>
        Public Sub Setoffice_UniIdNull()
            Me(Me.tableistOffice.office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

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

        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_PostCodeColumn)
        End Function

        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableistOffice.office_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_CityColumn)
        End Function

        Public Sub Setoffice_CityNull()
            Me(Me.tableistOffice.office_CityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_AddressColumn)
        End Function

        Public Sub Setoffice_AddressNull()
            Me(Me.tableistOffice.office_AddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_NorrivikCodeNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_NorrivikCodeColumn)
        End Function

        Public Sub Setoffice_NorrivikCodeNull()
            Me(Me.tableistOffice.office_NorrivikCodeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istPaymentModeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The payment mode table has two columns, an integer id and a string, with no key and no
        ''' defaults.
        ''' </summary>
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        Private columnpaymode_NameHun As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name that InitVars looks up, then builds the two columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPaymentMode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property

        Public ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows, including those marked deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access. An out-of-range index throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPaymentModeRow
            Get
                Return CType(Me.Rows(index),istPaymentModeRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row made by NewistPaymentModeRow.
        ''' </summary>
        Public Overloads Sub AddistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes the id explicitly because nothing generates it, then fills ItemArray in column
        ''' order.
        ''' </summary>
        Public Overloads Function AddistPaymentModeRow(ByVal paymode_UniId As Integer, ByVal paymode_NameHun As String) As istPaymentModeRow
            Dim rowistPaymentModeRow As istPaymentModeRow = CType(Me.NewRow,istPaymentModeRow)
            Dim columnValuesArray() As Object = New Object() {paymode_UniId, paymode_NameHun}
            rowistPaymentModeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPaymentModeRow)
            Return rowistPaymentModeRow
        End Function

        ''' <summary>
        ''' Enumerates rows for For Each.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only typed copy with its column fields rebound by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPaymentModeDataTable = CType(MyBase.Clone,istPaymentModeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed instance for base cloning.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPaymentModeDataTable
        End Function

        ''' <summary>
        ''' Rebinds both column fields by exact name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
        End Sub

        ''' <summary>
        ''' Two nullable columns without defaults, so new rows read DBNull in both.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
        End Sub

        ''' <summary>
        ''' Returns a detached row whose two fields are DBNull.
        ''' </summary>
        Public Function NewistPaymentModeRow() As istPaymentModeRow
            Return CType(Me.NewRow,istPaymentModeRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table an istPaymentModeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPaymentModeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPaymentModeRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPaymentModeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed reference to the owning table.
        ''' </summary>
        Private tableistPaymentMode As istPaymentModeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPaymentMode = CType(Me.Table,istPaymentModeDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException on DBNull. The schema cannot tell which payment mode an
        ''' invoice's insinv_payment_UniId refers to, since no relation joins them.
        ''' </summary>
        Public Property paymode_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPaymentMode.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPaymentMode.paymode_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored string, or throws StrongTypingException if it is DBNull.
        ''' </summary>
        Public Property paymode_NameHun() As String
            Get
                Try
                    Return CType(Me(Me.tableistPaymentMode.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPaymentMode.paymode_NameHunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Safe check before reading paymode_UniId.
        ''' </summary>
        Public Function Ispaymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_UniIdColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into the id, which this keyless table permits.
        ''' </summary>
        Public Sub Setpaymode_UniIdNull()
            Me(Me.tableistPaymentMode.paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_NameHunColumn)
        End Function

        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableistPaymentMode.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istInsuranceCompanyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The insurance company table has nine columns, two integer ids, one integer city id and
        ''' six strings, with no key, constraint or default.
        ''' </summary>
        Private columninsco_UniId As Global.System.Data.DataColumn
        Private columninsco_TechId As Global.System.Data.DataColumn
        Private columninsco_Name As Global.System.Data.DataColumn
        Private columninsco_CompanyName As Global.System.Data.DataColumn
        Private columninsco_PostCode As Global.System.Data.DataColumn
        Private columninsco_city_UniId As Global.System.Data.DataColumn
        Private columninsco_Address As Global.System.Data.DataColumn
        Private columninsco_Telephone As Global.System.Data.DataColumn
        Private columninsco_TAXNumber As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name InitVars expects, then builds the columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istInsuranceCompany"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property insco_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_UniId
            End Get
        End Property

        Public ReadOnly Property insco_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_TechId
            End Get
        End Property

        Public ReadOnly Property insco_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_Name
            End Get
        End Property

        Public ReadOnly Property insco_CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_CompanyName
            End Get
        End Property

        Public ReadOnly Property insco_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_PostCode
            End Get
        End Property

        Public ReadOnly Property insco_city_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_city_UniId
            End Get
        End Property

        Public ReadOnly Property insco_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_Address
            End Get
        End Property

        Public ReadOnly Property insco_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_Telephone
            End Get
        End Property

        Public ReadOnly Property insco_TAXNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsco_TAXNumber
            End Get
        End Property

        ''' <summary>
        ''' Counts every row, including those marked deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access, safe to cast because of NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceCompanyRow
            Get
                Return CType(Me.Rows(index),istInsuranceCompanyRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row created by NewistInsuranceCompanyRow.
        ''' </summary>
        Public Overloads Sub AddistInsuranceCompanyRow(ByVal row As istInsuranceCompanyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Writes all nine values into ItemArray in InitClass order. The integer insco_city_UniId
        ''' sits sixth, between insco_PostCode and insco_Address, and moving either list alone would
        ''' put strings into the integer column.
        ''' </summary>
        Public Overloads Function AddistInsuranceCompanyRow(ByVal insco_UniId As Integer, ByVal insco_TechId As Integer, ByVal insco_Name As String, ByVal insco_CompanyName As String, ByVal insco_PostCode As String, ByVal insco_city_UniId As Integer, ByVal insco_Address As String, ByVal insco_Telephone As String, ByVal insco_TAXNumber As String) As istInsuranceCompanyRow
            Dim rowistInsuranceCompanyRow As istInsuranceCompanyRow = CType(Me.NewRow,istInsuranceCompanyRow)
            Dim columnValuesArray() As Object = New Object() {insco_UniId, insco_TechId, insco_Name, insco_CompanyName, insco_PostCode, insco_city_UniId, insco_Address, insco_Telephone, insco_TAXNumber}
            rowistInsuranceCompanyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistInsuranceCompanyRow)
            Return rowistInsuranceCompanyRow
        End Function

        ''' <summary>
        ''' Enumerates rows for For Each.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only typed copy with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istInsuranceCompanyDataTable = CType(MyBase.Clone,istInsuranceCompanyDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed instance for base cloning.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istInsuranceCompanyDataTable
        End Function

        ''' <summary>
        ''' Rebinds the nine column fields by exact name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninsco_UniId = MyBase.Columns("insco_UniId")
            Me.columninsco_TechId = MyBase.Columns("insco_TechId")
            Me.columninsco_Name = MyBase.Columns("insco_Name")
            Me.columninsco_CompanyName = MyBase.Columns("insco_CompanyName")
            Me.columninsco_PostCode = MyBase.Columns("insco_PostCode")
            Me.columninsco_city_UniId = MyBase.Columns("insco_city_UniId")
            Me.columninsco_Address = MyBase.Columns("insco_Address")
            Me.columninsco_Telephone = MyBase.Columns("insco_Telephone")
            Me.columninsco_TAXNumber = MyBase.Columns("insco_TAXNumber")
        End Sub

        ''' <summary>
        ''' Nine nullable columns without defaults. Their order fixes the ItemArray positions used
        ''' by AddistInsuranceCompanyRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columninsco_UniId = New Global.System.Data.DataColumn("insco_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_UniId)
            Me.columninsco_TechId = New Global.System.Data.DataColumn("insco_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_TechId)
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
            Me.columninsco_Telephone = New Global.System.Data.DataColumn("insco_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Telephone)
            Me.columninsco_TAXNumber = New Global.System.Data.DataColumn("insco_TAXNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_TAXNumber)
        End Sub

        ''' <summary>
        ''' Returns a detached row with all nine fields DBNull.
        ''' </summary>
        Public Function NewistInsuranceCompanyRow() As istInsuranceCompanyRow
            Return CType(Me.NewRow,istInsuranceCompanyRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table an istInsuranceCompanyRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInsuranceCompanyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInsuranceCompanyRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveistInsuranceCompanyRow(ByVal row As istInsuranceCompanyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istInsuranceCompanyRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed reference to the owning table.
        ''' </summary>
        Private tableistInsuranceCompany As istInsuranceCompanyDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceCompany = CType(Me.Table,istInsuranceCompanyDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when the id is DBNull, the state of every new row here.
        ''' </summary>
        Public Property insco_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceCompany.insco_UniIdColumn) = value
            End Set
        End Property

        Public Property insco_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceCompany.insco_TechIdColumn) = value
            End Set
        End Property

        Public Property insco_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_NameColumn),String)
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
                    Return CType(Me(Me.tableistInsuranceCompany.insco_CompanyNameColumn),String)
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
                    Return CType(Me(Me.tableistInsuranceCompany.insco_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_PostCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An integer id held with no relation to istCity in this schema, so a value with no
        ''' matching city row is accepted.
        ''' </summary>
        Public Property insco_city_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_city_UniIdColumn),Integer)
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
                    Return CType(Me(Me.tableistInsuranceCompany.insco_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_AddressColumn) = value
            End Set
        End Property

        Public Property insco_Telephone() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_TelephoneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the tax number string, or throws StrongTypingException on DBNull.
        ''' </summary>
        Public Property insco_TAXNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceCompany.insco_TAXNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceCompany.insco_TAXNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the id for DBNull without casting.
        ''' </summary>
        Public Function Isinsco_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_UniIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in the id, which is allowed since the column keeps AllowDBNull True.
        ''' </summary>
        Public Sub Setinsco_UniIdNull()
            Me(Me.tableistInsuranceCompany.insco_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_TechIdColumn)
        End Function

        Public Sub Setinsco_TechIdNull()
            Me(Me.tableistInsuranceCompany.insco_TechIdColumn) = Global.System.Convert.DBNull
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

        Public Function Isinsco_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_TelephoneColumn)
        End Function

        Public Sub Setinsco_TelephoneNull()
            Me(Me.tableistInsuranceCompany.insco_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinsco_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableistInsuranceCompany.insco_TAXNumberColumn)
        End Function

        Public Sub Setinsco_TAXNumberNull()
            Me(Me.tableistInsuranceCompany.insco_TAXNumberColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The city table has three columns and no key, so several rows can share a city_UniId or a
        ''' postcode.
        ''' </summary>
        Private columncity_UniId As Global.System.Data.DataColumn
        Private columncity_Name As Global.System.Data.DataColumn
        Private columncity_Postcode As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name InitVars looks up, then builds the columns.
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

        Public ReadOnly Property city_PostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Postcode
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows, including those marked deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access. An out-of-range index throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCityRow
            Get
                Return CType(Me.Rows(index),istCityRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row from NewistCityRow.
        ''' </summary>
        Public Overloads Sub AddistCityRow(ByVal row As istCityRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes the id, name and postcode explicitly and adds them in column order.
        ''' </summary>
        Public Overloads Function AddistCityRow(ByVal city_UniId As Integer, ByVal city_Name As String, ByVal city_Postcode As String) As istCityRow
            Dim rowistCityRow As istCityRow = CType(Me.NewRow,istCityRow)
            Dim columnValuesArray() As Object = New Object() {city_UniId, city_Name, city_Postcode}
            rowistCityRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCityRow)
            Return rowistCityRow
        End Function

        ''' <summary>
        ''' Enumerates rows for For Each or manual matching.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only typed copy with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCityDataTable = CType(MyBase.Clone,istCityDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed instance for base cloning.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCityDataTable
        End Function

        ''' <summary>
        ''' Rebinds the three column fields by exact name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncity_UniId = MyBase.Columns("city_UniId")
            Me.columncity_Name = MyBase.Columns("city_Name")
            Me.columncity_Postcode = MyBase.Columns("city_Postcode")
        End Sub

        ''' <summary>
        ''' Three nullable columns without defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columncity_UniId = New Global.System.Data.DataColumn("city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columncity_Name = New Global.System.Data.DataColumn("city_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
            Me.columncity_Postcode = New Global.System.Data.DataColumn("city_Postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Postcode)
        End Sub

        ''' <summary>
        ''' Returns a detached row with all three fields DBNull.
        ''' </summary>
        Public Function NewistCityRow() As istCityRow
            Return CType(Me.NewRow,istCityRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table an istCityRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCityRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCityRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveistCityRow(ByVal row As istCityRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCityRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed reference to the owning table.
        ''' </summary>
        Private tableistCity As istCityDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCity = CType(Me.Table,istCityDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException on DBNull, the starting state of every new city row.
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
        ''' Stored as a string, so leading zeros or letters in a postcode survive unchanged.
        ''' </summary>
        Public Property city_Postcode() As String
            Get
                Try
                    Return CType(Me(Me.tableistCity.city_PostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCity.city_PostcodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Safe DBNull test before reading city_UniId.
        ''' </summary>
        Public Function Iscity_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_UniIdColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into the id, which is permitted because the table has no key.
        ''' </summary>
        Public Sub Setcity_UniIdNull()
            Me(Me.tableistCity.city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscity_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_NameColumn)
        End Function

        Public Sub Setcity_NameNull()
            Me(Me.tableistCity.city_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscity_PostcodeNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_PostcodeColumn)
        End Function

        Public Sub Setcity_PostcodeNull()
            Me(Me.tableistCity.city_PostcodeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class IssueNrDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The IssueNr table has six columns, two integers and four text columns, with no key,
        ''' constraint or default.
        ''' </summary>
        Private columnNr As Global.System.Data.DataColumn
        Private columninv_UniId As Global.System.Data.DataColumn
        Private columnIssueTextHun As Global.System.Data.DataColumn
        Private columnIssueTextEng As Global.System.Data.DataColumn
        Private columnIssueTextGer As Global.System.Data.DataColumn
        Private columnIssueTextFra As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name "IssueNr" that the DataSet's InitVars looks up, then builds the columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "IssueNr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNr
            End Get
        End Property

        Public ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property

        Public ReadOnly Property IssueTextHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueTextHun
            End Get
        End Property

        Public ReadOnly Property IssueTextEngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueTextEng
            End Get
        End Property

        Public ReadOnly Property IssueTextGerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueTextGer
            End Get
        End Property

        Public ReadOnly Property IssueTextFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueTextFra
            End Get
        End Property

        ''' <summary>
        ''' Counts every row, including those marked deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access, safe to cast because of NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As IssueNrRow
            Get
                Return CType(Me.Rows(index),IssueNrRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row created by NewIssueNrRow.
        ''' </summary>
        Public Overloads Sub AddIssueNrRow(ByVal row As IssueNrRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Writes Nr, inv_UniId and the four text values into ItemArray in InitClass order. Neither
        ''' integer is generated, so both must be supplied.
        ''' </summary>
        Public Overloads Function AddIssueNrRow(ByVal Nr As Integer, ByVal inv_UniId As Integer, ByVal IssueTextHun As String, ByVal IssueTextEng As String, ByVal IssueTextGer As String, ByVal IssueTextFra As String) As IssueNrRow
            Dim rowIssueNrRow As IssueNrRow = CType(Me.NewRow,IssueNrRow)
            Dim columnValuesArray() As Object = New Object() {Nr, inv_UniId, IssueTextHun, IssueTextEng, IssueTextGer, IssueTextFra}
            rowIssueNrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIssueNrRow)
            Return rowIssueNrRow
        End Function

        ''' <summary>
        ''' Enumerates rows for For Each.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only typed copy with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IssueNrDataTable = CType(MyBase.Clone,IssueNrDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed instance for base cloning.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IssueNrDataTable
        End Function

        ''' <summary>
        ''' Rebinds the six column fields by exact name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNr = MyBase.Columns("Nr")
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columnIssueTextHun = MyBase.Columns("IssueTextHun")
            Me.columnIssueTextEng = MyBase.Columns("IssueTextEng")
            Me.columnIssueTextGer = MyBase.Columns("IssueTextGer")
            Me.columnIssueTextFra = MyBase.Columns("IssueTextFra")
        End Sub

        ''' <summary>
        ''' Six nullable columns without defaults. Their order fixes the ItemArray positions.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNr = New Global.System.Data.DataColumn("Nr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNr)
            Me.columninv_UniId = New Global.System.Data.DataColumn("inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columnIssueTextHun = New Global.System.Data.DataColumn("IssueTextHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueTextHun)
            Me.columnIssueTextEng = New Global.System.Data.DataColumn("IssueTextEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueTextEng)
            Me.columnIssueTextGer = New Global.System.Data.DataColumn("IssueTextGer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueTextGer)
            Me.columnIssueTextFra = New Global.System.Data.DataColumn("IssueTextFra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueTextFra)
        End Sub

        ''' <summary>
        ''' Returns a detached row with all six fields DBNull.
        ''' </summary>
        Public Function NewIssueNrRow() As IssueNrRow
            Return CType(Me.NewRow,IssueNrRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table an IssueNrRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IssueNrRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IssueNrRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveIssueNrRow(ByVal row As IssueNrRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class IssueNrRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed reference to the owning table.
        ''' </summary>
        Private tableIssueNr As IssueNrDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIssueNr = CType(Me.Table,IssueNrDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when Nr is DBNull. Nothing in the schema makes Nr unique or
        ''' sequential.
        ''' </summary>
        Public Property Nr() As Integer
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.NrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableIssueNr.NrColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An integer with no relation to any invoice column in this schema. It reads DBNull on a
        ''' new row.
        ''' </summary>
        Public Property inv_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableIssueNr.inv_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The four text getters behave alike: each throws StrongTypingException on DBNull, and
        ''' each may be empty independently of the others.
        ''' </summary>
        Public Property IssueTextHun() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.IssueTextHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableIssueNr.IssueTextHunColumn) = value
            End Set
        End Property

        Public Property IssueTextEng() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.IssueTextEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableIssueNr.IssueTextEngColumn) = value
            End Set
        End Property

        Public Property IssueTextGer() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.IssueTextGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableIssueNr.IssueTextGerColumn) = value
            End Set
        End Property

        Public Property IssueTextFra() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.IssueTextFraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableIssueNr.IssueTextFraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Safe DBNull test for Nr, avoiding the getter's exception.
        ''' </summary>
        Public Function IsNrNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.NrColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in Nr, which is allowed because no constraint covers it.
        ''' </summary>
        Public Sub SetNrNull()
            Me(Me.tableIssueNr.NrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.inv_UniIdColumn)
        End Function

        Public Sub Setinv_UniIdNull()
            Me(Me.tableIssueNr.inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIssueTextHunNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.IssueTextHunColumn)
        End Function

        Public Sub SetIssueTextHunNull()
            Me(Me.tableIssueNr.IssueTextHunColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIssueTextEngNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.IssueTextEngColumn)
        End Function

        Public Sub SetIssueTextEngNull()
            Me(Me.tableIssueNr.IssueTextEngColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIssueTextGerNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.IssueTextGerColumn)
        End Function

        Public Sub SetIssueTextGerNull()
            Me(Me.tableIssueNr.IssueTextGerColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the last text column for DBNull; like the other three texts, it starts DBNull in a
        ''' new row.
        ''' </summary>
        Public Function IsIssueTextFraNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.IssueTextFraColumn)
        End Function

        Public Sub SetIssueTextFraNull()
            Me(Me.tableIssueNr.IssueTextFraColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
