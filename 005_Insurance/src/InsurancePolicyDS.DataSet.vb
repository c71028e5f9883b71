' The typed DataSet of the insurance policy screen (daldelorInsurancePolicy): the DataSet itself,
' the detail, add-on detail and lookup tables the pieces InsurancePolicyDS*.vb lack, and the table
' members those pieces leave out.
Partial Public Class InsurancePolicyDS
    Inherits DataSet

    ''' <summary>
    ''' Typed handles on the ten tables of the policy DataSet. InitClass sets them on construction
    ''' and InitVars resets them after Clone. Each must be the same object as the matching Tables
    ''' entry for the typed properties to return the tables the DataSet holds.
    ''' </summary>
    Private tableisvInsurancePolicy As isvInsurancePolicyDataTable
    Private tableistInsuranceCompany As istInsuranceCompanyDataTable
    Private tableistInsuranceProduct As istInsuranceProductDataTable
    Private tableistInsuranceAddition As istInsuranceAdditionDataTable
    Private tableistInsuranceDetail As istInsuranceDetailDataTable
    Private tableistInsuranceAdditionDetail As istInsuranceAdditionDetailDataTable
    Private tableistInsuranceGeo As istInsuranceGeoDataTable
    Private tableistCountry As istCountryDataTable
    Private tableistUser As istUserDataTable
    Private tableistOffice As istOfficeDataTable

    ''' <summary>
    ''' Builds the DataSet with all ten tables in place. The base constructor leaves Tables empty,
    ''' and InitClass adds them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Private Sub InitClass()
        ' Root element name when the DataSet is written to or read from XML.
        Me.DataSetName = "InsurancePolicyDS"
        ' All ten tables take this Locale unless they set their own, so string comparison, sorting
        ' and Select or RowFilter expressions follow Hungarian rules on every machine.
        Me.Locale = New System.Globalization.CultureInfo("hu-HU")
        ' The Add order fixes the indexes: Tables(0) is isvInsurancePolicy, then 1 company, 2
        ' product, 3 addition, 4 detail, 5 addition detail, 6 geo, 7 country, 8 user and 9 office.
        ' Code that reaches tables by index depends on this order.
        Me.tableisvInsurancePolicy = New isvInsurancePolicyDataTable()
        MyBase.Tables.Add(Me.tableisvInsurancePolicy)
        Me.tableistInsuranceCompany = New istInsuranceCompanyDataTable()
        MyBase.Tables.Add(Me.tableistInsuranceCompany)
        Me.tableistInsuranceProduct = New istInsuranceProductDataTable()
        MyBase.Tables.Add(Me.tableistInsuranceProduct)
        Me.tableistInsuranceAddition = New istInsuranceAdditionDataTable()
        MyBase.Tables.Add(Me.tableistInsuranceAddition)
        ' The detail and addition-detail tables each carry a primary key whose new values count
        ' down from -1.
        Me.tableistInsuranceDetail = New istInsuranceDetailDataTable()
        MyBase.Tables.Add(Me.tableistInsuranceDetail)
        Me.tableistInsuranceAdditionDetail = New istInsuranceAdditionDetailDataTable()
        MyBase.Tables.Add(Me.tableistInsuranceAdditionDetail)
        Me.tableistInsuranceGeo = New istInsuranceGeoDataTable()
        MyBase.Tables.Add(Me.tableistInsuranceGeo)
        Me.tableistCountry = New istCountryDataTable()
        MyBase.Tables.Add(Me.tableistCountry)
        Me.tableistUser = New istUserDataTable()
        MyBase.Tables.Add(Me.tableistUser)
        Me.tableistOffice = New istOfficeDataTable()
        MyBase.Tables.Add(Me.tableistOffice)
    End Sub

    ''' <summary>
    ''' Browsable(False) hides the table from design-time property grids. After Clone, the getter
    ''' returns what InitVars found under "isvInsurancePolicy".
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property isvInsurancePolicy() As isvInsurancePolicyDataTable
        Get
            Return Me.tableisvInsurancePolicy
        End Get
    End Property

    ''' <summary>
    ''' Read-only, so callers change rows but cannot replace the table.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsuranceCompany() As istInsuranceCompanyDataTable
        Get
            Return Me.tableistInsuranceCompany
        End Get
    End Property

    ''' <summary>
    ''' This istInsuranceProductDataTable is nested in InsurancePolicyDS, so it is not the same type
    ''' as the product table nested in InsuranceFromReservationDS, and one cannot be cast to the
    ''' other.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsuranceProduct() As istInsuranceProductDataTable
        Get
            Return Me.tableistInsuranceProduct
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsuranceAddition() As istInsuranceAdditionDataTable
        Get
            Return Me.tableistInsuranceAddition
        End Get
    End Property

    ''' <summary>
    ''' Returns the detail table. Rows created for it get insdet_UniId values -1, -2, -3 and so on,
    ''' in order of creation.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsuranceDetail() As istInsuranceDetailDataTable
        Get
            Return Me.tableistInsuranceDetail
        End Get
    End Property

    ''' <summary>
    ''' Returns the addition-detail table, whose new rows likewise get insadddet_UniId values -1,
    ''' -2, -3 in order of creation.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsuranceAdditionDetail() As istInsuranceAdditionDetailDataTable
        Get
            Return Me.tableistInsuranceAdditionDetail
        End Get
    End Property

    ''' <summary>
    ''' The lookup tables returned from here on (geo, country, user, office) each hold a few plain
    ''' columns, with no key or default.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsuranceGeo() As istInsuranceGeoDataTable
        Get
            Return Me.tableistInsuranceGeo
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    ''' <summary>
    ''' Produces a copy with the same ten tables and their columns but no rows. The base Clone
    ''' builds the copy's tables itself, so InitVars rebinds the copy's fields before they are
    ''' returned through the typed properties.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The base Clone creates the copy from this object's runtime type, so the cast to
        ' InsurancePolicyDS holds.
        Dim cln As InsurancePolicyDS = CType(MyBase.Clone, InsurancePolicyDS)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds each table field by name, then lets the table rebind its column fields. Tables(name)
    ''' yields Nothing for an absent name, so a table missing from the copy leaves its field Nothing
    ''' instead of raising an error.
    ''' </summary>
    Friend Sub InitVars()
        ' Each lookup string has to equal the name that table's constructor passes to its base
        ' class. A mismatch silently leaves the field Nothing.
        Me.tableisvInsurancePolicy = CType(MyBase.Tables("isvInsurancePolicy"), isvInsurancePolicyDataTable)
        If Not Me.tableisvInsurancePolicy Is Nothing Then Me.tableisvInsurancePolicy.InitVars()
        Me.tableistInsuranceCompany = CType(MyBase.Tables("istInsuranceCompany"), istInsuranceCompanyDataTable)
        If Not Me.tableistInsuranceCompany Is Nothing Then Me.tableistInsuranceCompany.InitVars()
        Me.tableistInsuranceProduct = CType(MyBase.Tables("istInsuranceProduct"), istInsuranceProductDataTable)
        If Not Me.tableistInsuranceProduct Is Nothing Then Me.tableistInsuranceProduct.InitVars()
        Me.tableistInsuranceAddition = CType(MyBase.Tables("istInsuranceAddition"), istInsuranceAdditionDataTable)
        If Not Me.tableistInsuranceAddition Is Nothing Then Me.tableistInsuranceAddition.InitVars()
        Me.tableistInsuranceDetail = CType(MyBase.Tables("istInsuranceDetail"), istInsuranceDetailDataTable)
        If Not Me.tableistInsuranceDetail Is Nothing Then Me.tableistInsuranceDetail.InitVars()
        Me.tableistInsuranceAdditionDetail = CType(MyBase.Tables("istInsuranceAdditionDetail"), istInsuranceAdditionDetailDataTable)
        If Not Me.tableistInsuranceAdditionDetail Is Nothing Then Me.tableistInsuranceAdditionDetail.InitVars()
        Me.tableistInsuranceGeo = CType(MyBase.Tables("istInsuranceGeo"), istInsuranceGeoDataTable)
        If Not Me.tableistInsuranceGeo Is Nothing Then Me.tableistInsuranceGeo.InitVars()
        Me.tableistCountry = CType(MyBase.Tables("istCountry"), istCountryDataTable)
        If Not Me.tableistCountry Is Nothing Then Me.tableistCountry.InitVars()
        Me.tableistUser = CType(MyBase.Tables("istUser"), istUserDataTable)
        If Not Me.tableistUser Is Nothing Then Me.tableistUser.InitVars()
        Me.tableistOffice = CType(MyBase.Tables("istOffice"), istOfficeDataTable)
        If Not Me.tableistOffice Is Nothing Then Me.tableistOffice.InitVars()
    End Sub

    Partial Public Class isvInsurancePolicyDataTable

        ''' <summary>
        ''' Column fields of the policy table. The Friend properties below return them, so fields
        ''' and properties have to be kept in step whenever a column is added or renamed.
        ''' </summary>
        Private columnins_UniId As DataColumn
        Private columnins_user_TechId As DataColumn
        Private columnins_office_TechId As DataColumn
        Private columnins_insprod_UniId As DataColumn
        Private columnins_client_TechId As DataColumn
        Private columnins_PaybackNumber As DataColumn
        Private columnins_insinv_UniId As DataColumn
        Private columnins_cashrec_UniId As DataColumn
        Private columnins_LengthenNumber As DataColumn
        Private columnins_Number As DataColumn
        Private columnins_Date As DataColumn
        Private columnins_DateFrom As DataColumn
        Private columnins_DateTo As DataColumn
        Private columnins_ClientName As DataColumn
        Private columnins_ClientPostCode As DataColumn
        Private columnins_ClientCity As DataColumn
        Private columnins_ClientAddress As DataColumn
        Private columnins_ClientCountry_UniId As DataColumn
        Private columnins_Manual As DataColumn
        Private columnins_Price As DataColumn
        Private columnins_PriceBase As DataColumn
        Private columnins_Comment As DataColumn
        Private columnins_Storno As DataColumn
        Private columnins_Printed As DataColumn
        Private columnins_PrintCount As DataColumn
        Private columnins_SheetNumber As DataColumn
        Private columnins_GeoDateFrom As DataColumn
        Private columnins_GeoDateTo As DataColumn
        Private columnins_Strength As DataColumn
        Private columnins_Strength65 As DataColumn
        Private columnins_Group As DataColumn
        Private columnins_PayBack As DataColumn
        Private columnins_Destination As DataColumn
        Private columnins_Lengthen As DataColumn
        Private columnins_PositionNumber As DataColumn
        Private columnins_pass_TechId As DataColumn
        Private columnins_geo_UniId As DataColumn
        Private columnins_CarPlate As DataColumn
        Private columnins_TrafficPutDate As DataColumn
        Private columnins_Paybacked As DataColumn
        Private columncashrec_Number As DataColumn
        Private columnorig_DateFrom As DataColumn
        Private columnorig_DateTo As DataColumn
        Private columnselected As DataColumn
        Private columnmainpassanger As DataColumn
        Private columninsinv_Number As DataColumn
        Private columnorig_Date As DataColumn
        Private columnins_TravelDateFrom As DataColumn
        Private columnins_TravelDateTo As DataColumn
        Private columnins_FlightNumber As DataColumn
        Private columnins_FlightTicketNumber As DataColumn
        Private columnins_CancelDateFrom As DataColumn
        Private columnins_CancelDateTo As DataColumn
        Private columnins_Imported As DataColumn
        Private columnres_TechId As DataColumn
        Private columnres_Number As DataColumn

        ''' <summary>
        ''' Typed counterparts of the base row events, each carrying an
        ''' isvInsurancePolicyRowChangeEvent with the row and its DataRowAction.
        ''' </summary>
        Public Event isvInsurancePolicyRowChanging As isvInsurancePolicyRowChangeEventHandler
        Public Event isvInsurancePolicyRowChanged As isvInsurancePolicyRowChangeEventHandler
        Public Event isvInsurancePolicyRowDeleting As isvInsurancePolicyRowChangeEventHandler
        Public Event isvInsurancePolicyRowDeleted As isvInsurancePolicyRowChangeEventHandler

        ''' <summary>
        ''' Friend, so only this assembly creates the table. "isvInsurancePolicy" becomes TableName
        ''' and is the key the DataSet's InitVars uses to find the table again after Clone.
        ''' </summary>
        Friend Sub New()
            MyBase.New("isvInsurancePolicy")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Same as Rows.Count, which keeps counting rows marked Deleted until changes are accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' table(i) returns the i-th row cast to isvInsurancePolicyRow; an index outside 0 to Count
        ''' - 1 throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvInsurancePolicyRow
            Get
                Return CType(Me.Rows(index), isvInsurancePolicyRow)
            End Get
        End Property

        ''' <summary>
        ''' The column properties are Friend, so only code in this assembly reaches the DataColumn
        ''' objects. Indexing a row with the column object avoids a lookup by name and still works
        ''' if ColumnName is changed at run time.
        ''' </summary>
        Friend ReadOnly Property ins_UniIdColumn() As DataColumn
            Get
                ' Returns the field as it stands. After Clone it is the copy's column, and it is
                ' Nothing if InitVars found no column named ins_UniId.
                Return Me.columnins_UniId
            End Get
        End Property

        Friend ReadOnly Property ins_user_TechIdColumn() As DataColumn
            Get
                Return Me.columnins_user_TechId
            End Get
        End Property

        Friend ReadOnly Property ins_office_TechIdColumn() As DataColumn
            Get
                Return Me.columnins_office_TechId
            End Get
        End Property

        Friend ReadOnly Property ins_insprod_UniIdColumn() As DataColumn
            Get
                Return Me.columnins_insprod_UniId
            End Get
        End Property

        Friend ReadOnly Property ins_client_TechIdColumn() As DataColumn
            Get
                Return Me.columnins_client_TechId
            End Get
        End Property

        ''' <summary>
        ''' ins_PaybackNumber, ins_PayBack and ins_Paybacked are three separate columns with three
        ''' separate properties; their names differ in more than letter case, so each must be
        ''' referenced by its exact spelling.
        ''' </summary>
        Friend ReadOnly Property ins_PaybackNumberColumn() As DataColumn
            Get
                Return Me.columnins_PaybackNumber
            End Get
        End Property

        Friend ReadOnly Property ins_insinv_UniIdColumn() As DataColumn
            Get
                Return Me.columnins_insinv_UniId
            End Get
        End Property

        Friend ReadOnly Property ins_cashrec_UniIdColumn() As DataColumn
            Get
                Return Me.columnins_cashrec_UniId
            End Get
        End Property

        Friend ReadOnly Property ins_LengthenNumberColumn() As DataColumn
            Get
                Return Me.columnins_LengthenNumber
            End Get
        End Property

        Friend ReadOnly Property ins_NumberColumn() As DataColumn
            Get
                Return Me.columnins_Number
            End Get
        End Property

        ''' <summary>
        ''' ins_Date, ins_DateFrom and ins_DateTo are distinct from the orig_Date, orig_DateFrom and
        ''' orig_DateTo columns further down; each property returns only its own column.
        ''' </summary>
        Friend ReadOnly Property ins_DateColumn() As DataColumn
            Get
                Return Me.columnins_Date
            End Get
        End Property

        Friend ReadOnly Property ins_DateFromColumn() As DataColumn
            Get
                Return Me.columnins_DateFrom
            End Get
        End Property

        Friend ReadOnly Property ins_DateToColumn() As DataColumn
            Get
                Return Me.columnins_DateTo
            End Get
        End Property

        Friend ReadOnly Property ins_ClientNameColumn() As DataColumn
            Get
                Return Me.columnins_ClientName
            End Get
        End Property

        Friend ReadOnly Property ins_ClientPostCodeColumn() As DataColumn
            Get
                Return Me.columnins_ClientPostCode
            End Get
        End Property

        Friend ReadOnly Property ins_ClientCityColumn() As DataColumn
            Get
                Return Me.columnins_ClientCity
            End Get
        End Property

        Friend ReadOnly Property ins_ClientAddressColumn() As DataColumn
            Get
                Return Me.columnins_ClientAddress
            End Get
        End Property

        Friend ReadOnly Property ins_ClientCountry_UniIdColumn() As DataColumn
            Get
                Return Me.columnins_ClientCountry_UniId
            End Get
        End Property

        Friend ReadOnly Property ins_ManualColumn() As DataColumn
            Get
                Return Me.columnins_Manual
            End Get
        End Property

        ''' <summary>
        ''' ins_Price and ins_PriceBase are two columns, each returned by its own property.
        ''' </summary>
        Friend ReadOnly Property ins_PriceColumn() As DataColumn
            Get
                Return Me.columnins_Price
            End Get
        End Property

        Friend ReadOnly Property ins_PriceBaseColumn() As DataColumn
            Get
                Return Me.columnins_PriceBase
            End Get
        End Property

        Friend ReadOnly Property ins_CommentColumn() As DataColumn
            Get
                Return Me.columnins_Comment
            End Get
        End Property

        Friend ReadOnly Property ins_StornoColumn() As DataColumn
            Get
                Return Me.columnins_Storno
            End Get
        End Property

        Friend ReadOnly Property ins_PrintedColumn() As DataColumn
            Get
                Return Me.columnins_Printed
            End Get
        End Property

        Friend ReadOnly Property ins_PrintCountColumn() As DataColumn
            Get
                Return Me.columnins_PrintCount
            End Get
        End Property

        Friend ReadOnly Property ins_SheetNumberColumn() As DataColumn
            Get
                Return Me.columnins_SheetNumber
            End Get
        End Property

        ''' <summary>
        ''' The geo date pair is separate from ins_DateFrom and ins_DateTo and from the travel and
        ''' cancel date pairs below.
        ''' </summary>
        Friend ReadOnly Property ins_GeoDateFromColumn() As DataColumn
            Get
                Return Me.columnins_GeoDateFrom
            End Get
        End Property

        Friend ReadOnly Property ins_GeoDateToColumn() As DataColumn
            Get
                Return Me.columnins_GeoDateTo
            End Get
        End Property

        Friend ReadOnly Property ins_StrengthColumn() As DataColumn
            Get
                Return Me.columnins_Strength
            End Get
        End Property

        Friend ReadOnly Property ins_Strength65Column() As DataColumn
            Get
                Return Me.columnins_Strength65
            End Get
        End Property

        Friend ReadOnly Property ins_GroupColumn() As DataColumn
            Get
                Return Me.columnins_Group
            End Get
        End Property

        Friend ReadOnly Property ins_PayBackColumn() As DataColumn
            Get
                Return Me.columnins_PayBack
            End Get
        End Property

        Friend ReadOnly Property ins_DestinationColumn() As DataColumn
            Get
                Return Me.columnins_Destination
            End Get
        End Property

        Friend ReadOnly Property ins_LengthenColumn() As DataColumn
            Get
                Return Me.columnins_Lengthen
            End Get
        End Property

        Friend ReadOnly Property ins_PositionNumberColumn() As DataColumn
            Get
                Return Me.columnins_PositionNumber
            End Get
        End Property

        Friend ReadOnly Property ins_pass_TechIdColumn() As DataColumn
            Get
                Return Me.columnins_pass_TechId
            End Get
        End Property

        Friend ReadOnly Property ins_geo_UniIdColumn() As DataColumn
            Get
                Return Me.columnins_geo_UniId
            End Get
        End Property

        Friend ReadOnly Property ins_CarPlateColumn() As DataColumn
            Get
                Return Me.columnins_CarPlate
            End Get
        End Property

        Friend ReadOnly Property ins_TrafficPutDateColumn() As DataColumn
            Get
                Return Me.columnins_TrafficPutDate
            End Get
        End Property

        Friend ReadOnly Property ins_PaybackedColumn() As DataColumn
            Get
                Return Me.columnins_Paybacked
            End Get
        End Property

        ''' <summary>
        ''' From here on, some column names start with cashrec_, orig_, insinv_ or res_ or have no
        ''' prefix, but each property name still follows its column name exactly.
        ''' </summary>
        Friend ReadOnly Property cashrec_NumberColumn() As DataColumn
            Get
                Return Me.columncashrec_Number
            End Get
        End Property

        Friend ReadOnly Property orig_DateFromColumn() As DataColumn
            Get
                Return Me.columnorig_DateFrom
            End Get
        End Property

        Friend ReadOnly Property orig_DateToColumn() As DataColumn
            Get
                Return Me.columnorig_DateTo
            End Get
        End Property

        ''' <summary>
        ''' The column name selected also occurs in the addition table. Each table's selectedColumn
        ''' returns that table's own DataColumn, and the two are not interchangeable.
        ''' </summary>
        Friend ReadOnly Property selectedColumn() As DataColumn
            Get
                Return Me.columnselected
            End Get
        End Property

        ''' <summary>
        ''' Property, field and column all use the spelling mainpassanger, so references have to
        ''' match it exactly.
        ''' </summary>
        Friend ReadOnly Property mainpassangerColumn() As DataColumn
            Get
                Return Me.columnmainpassanger
            End Get
        End Property

        Friend ReadOnly Property insinv_NumberColumn() As DataColumn
            Get
                Return Me.columninsinv_Number
            End Get
        End Property

        Friend ReadOnly Property orig_DateColumn() As DataColumn
            Get
                Return Me.columnorig_Date
            End Get
        End Property

        Friend ReadOnly Property ins_TravelDateFromColumn() As DataColumn
            Get
                Return Me.columnins_TravelDateFrom
            End Get
        End Property

        Friend ReadOnly Property ins_TravelDateToColumn() As DataColumn
            Get
                Return Me.columnins_TravelDateTo
            End Get
        End Property

        Friend ReadOnly Property ins_FlightNumberColumn() As DataColumn
            Get
                Return Me.columnins_FlightNumber
            End Get
        End Property

        Friend ReadOnly Property ins_FlightTicketNumberColumn() As DataColumn
            Get
                Return Me.columnins_FlightTicketNumber
            End Get
        End Property

        Friend ReadOnly Property ins_CancelDateFromColumn() As DataColumn
            Get
                Return Me.columnins_CancelDateFrom
            End Get
        End Property

        Friend ReadOnly Property ins_CancelDateToColumn() As DataColumn
            Get
                Return Me.columnins_CancelDateTo
            End Get
        End Property

        Friend ReadOnly Property ins_ImportedColumn() As DataColumn
            Get
                Return Me.columnins_Imported
            End Get
        End Property

        Friend ReadOnly Property res_TechIdColumn() As DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property

        ''' <summary>
        ''' Last of the column properties. Its field has to be bound by name like the rest, or it
        ''' returns Nothing.
        ''' </summary>
        Friend ReadOnly Property res_NumberColumn() As DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
    End Class

    Partial Public Class isvInsurancePolicyRow
    End Class

    ''' <summary>
    ''' Event data for the typed policy events. The row and its DataRowAction are fixed at
    ''' construction and exposed read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class isvInsurancePolicyRowChangeEvent
        Inherits EventArgs

        Private eventRow As isvInsurancePolicyRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The values are stored as given, with no check on either argument.
        ''' </summary>
        Public Sub New(ByVal row As isvInsurancePolicyRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the typed row the event is about.
        ''' </summary>
        Public ReadOnly Property Row() As isvInsurancePolicyRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Tells handlers whether the row was added, changed, deleted, committed or rolled back.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class istInsuranceProductDataTable



        ''' <summary>
        ''' The same "istInsuranceProduct" name is used by the product table of
        ''' InsuranceFromReservationDS; each DataSet finds its own table by that name in its own
        ''' Tables collection.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istInsuranceProduct")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Counts rows marked Deleted as well, until changes are accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows; an index outside 0 to Count - 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceProductRow
            Get
                Return CType(Me.Rows(index), istInsuranceProductRow)
            End Get
        End Property

        ''' <summary>
        ''' Friend column accessors. Each returns the field InitVars bound, or Nothing if no column
        ''' of that name was found.
        ''' </summary>
        Friend ReadOnly Property insprod_UniIdColumn() As DataColumn
            Get
                Return Me.columninsprod_UniId
            End Get
        End Property

        ''' <summary>
        ''' Unlike the eight-column product table of InsuranceFromReservationDS, this table has a
        ''' SysActive column, as well as the geo, single, family, group, age, order, date, frequency
        ''' and delivery columns below.
        ''' </summary>
        Friend ReadOnly Property insprod_SysActiveColumn() As DataColumn
            Get
                Return Me.columninsprod_SysActive
            End Get
        End Property

        Friend ReadOnly Property insprod_insco_TechIdColumn() As DataColumn
            Get
                Return Me.columninsprod_insco_TechId
            End Get
        End Property

        ''' <summary>
        ''' Property, field and column name all spell this inspord, not insprod, so any reference
        ''' has to use that spelling.
        ''' </summary>
        Friend ReadOnly Property inspord_insgeo_UniIdColumn() As DataColumn
            Get
                Return Me.columninspord_insgeo_UniId
            End Get
        End Property

        Friend ReadOnly Property insprod_NameColumn() As DataColumn
            Get
                Return Me.columninsprod_Name
            End Get
        End Property

        Friend ReadOnly Property insprod_CodeColumn() As DataColumn
            Get
                Return Me.columninsprod_Code
            End Get
        End Property

        Friend ReadOnly Property insprod_SingleColumn() As DataColumn
            Get
                Return Me.columninsprod_Single
            End Get
        End Property

        Friend ReadOnly Property insprod_FamilyColumn() As DataColumn
            Get
                Return Me.columninsprod_Family
            End Get
        End Property

        Friend ReadOnly Property insprod_GroupColumn() As DataColumn
            Get
                Return Me.columninsprod_Group
            End Get
        End Property

        ''' <summary>
        ''' MinimumStrength and MaximumStrength here have the same names as the byte columns of the
        ''' other product table, but they belong to a different table type.
        ''' </summary>
        Friend ReadOnly Property insprod_MinimumStrengthColumn() As DataColumn
            Get
                Return Me.columninsprod_MinimumStrength
            End Get
        End Property

        Friend ReadOnly Property insprod_MaximumStrengthColumn() As DataColumn
            Get
                Return Me.columninsprod_MaximumStrength
            End Get
        End Property

        Friend ReadOnly Property insprod_MinimumDaysColumn() As DataColumn
            Get
                Return Me.columninsprod_MinimumDays
            End Get
        End Property

        Friend ReadOnly Property insprod_MaximumDaysColumn() As DataColumn
            Get
                Return Me.columninsprod_MaximumDays
            End Get
        End Property

        ''' <summary>
        ''' The age bounds are two separate columns, returned by their own properties.
        ''' </summary>
        Friend ReadOnly Property insprod_MinimumAgeColumn() As DataColumn
            Get
                Return Me.columninsprod_MinimumAge
            End Get
        End Property

        Friend ReadOnly Property insprod_MaximumAgeColumn() As DataColumn
            Get
                Return Me.columninsprod_MaximumAge
            End Get
        End Property

        Friend ReadOnly Property insprod_OrderByColumn() As DataColumn
            Get
                Return Me.columninsprod_OrderBy
            End Get
        End Property

        ''' <summary>
        ''' insprod_DateFrom and insprod_DateTo are returned as separate columns; nothing in these
        ''' accessors relates one to the other.
        ''' </summary>
        Friend ReadOnly Property insprod_DateFromColumn() As DataColumn
            Get
                Return Me.columninsprod_DateFrom
            End Get
        End Property

        Friend ReadOnly Property insprod_DateToColumn() As DataColumn
            Get
                Return Me.columninsprod_DateTo
            End Get
        End Property

        Friend ReadOnly Property insprod_IsFreqColumn() As DataColumn
            Get
                Return Me.columninsprod_IsFreq
            End Get
        End Property

        Friend ReadOnly Property insprod_FrequencyColumn() As DataColumn
            Get
                Return Me.columninsprod_Frequency
            End Get
        End Property

        Friend ReadOnly Property insprod_NameOnPolicyColumn() As DataColumn
            Get
                Return Me.columninsprod_NameOnPolicy
            End Get
        End Property

        Friend ReadOnly Property insprod_DeliveryCodeColumn() As DataColumn
            Get
                Return Me.columninsprod_DeliveryCode
            End Get
        End Property

        ''' <summary>
        ''' For Each over the table walks Rows, including rows marked Deleted; each item comes as
        ''' Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows. The base Clone makes the new table through
        ''' CreateInstance, so InitVars must rebind its twenty-two column fields to the copy's
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istInsuranceProductDataTable = CType(MyBase.Clone, istInsuranceProductDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Makes Clone and Copy produce an istInsuranceProductDataTable, so the cast in Clone
        ''' holds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istInsuranceProductDataTable()
        End Function

        ''' <summary>
        ''' Binds each column field by exact name. Any name not found leaves its field Nothing, and
        ''' the matching Friend property then returns Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninsprod_UniId = MyBase.Columns("insprod_UniId")
            Me.columninsprod_SysActive = MyBase.Columns("insprod_SysActive")
            Me.columninsprod_insco_TechId = MyBase.Columns("insprod_insco_TechId")
            ' The lookup string uses the inspord spelling too; it has to match the column's name
            ' exactly or the field stays Nothing.
            Me.columninspord_insgeo_UniId = MyBase.Columns("inspord_insgeo_UniId")
            Me.columninsprod_Name = MyBase.Columns("insprod_Name")
            Me.columninsprod_Code = MyBase.Columns("insprod_Code")
            Me.columninsprod_Single = MyBase.Columns("insprod_Single")
            Me.columninsprod_Family = MyBase.Columns("insprod_Family")
            Me.columninsprod_Group = MyBase.Columns("insprod_Group")
            Me.columninsprod_MinimumStrength = MyBase.Columns("insprod_MinimumStrength")
            Me.columninsprod_MaximumStrength = MyBase.Columns("insprod_MaximumStrength")
            Me.columninsprod_MinimumDays = MyBase.Columns("insprod_MinimumDays")
            Me.columninsprod_MaximumDays = MyBase.Columns("insprod_MaximumDays")
            Me.columninsprod_MinimumAge = MyBase.Columns("insprod_MinimumAge")
            Me.columninsprod_MaximumAge = MyBase.Columns("insprod_MaximumAge")
            Me.columninsprod_OrderBy = MyBase.Columns("insprod_OrderBy")
            Me.columninsprod_DateFrom = MyBase.Columns("insprod_DateFrom")
            Me.columninsprod_DateTo = MyBase.Columns("insprod_DateTo")
            Me.columninsprod_IsFreq = MyBase.Columns("insprod_IsFreq")
            Me.columninsprod_Frequency = MyBase.Columns("insprod_Frequency")
            Me.columninsprod_NameOnPolicy = MyBase.Columns("insprod_NameOnPolicy")
            Me.columninsprod_DeliveryCode = MyBase.Columns("insprod_DeliveryCode")
        End Sub
    End Class

    Partial Public Class istInsuranceProductRow
    End Class

    Partial Public Class istInsuranceAdditionDataTable

        ''' <summary>
        ''' Column fields of the addition table: thirty-one insadd_ columns followed by selected,
        ''' price and headcount, which carry no prefix.
        ''' </summary>
        Private columninsadd_UniId As DataColumn
        Private columninsadd_SysActive As DataColumn
        Private columninsadd_insco_TechId As DataColumn
        Private columninsadd_Name As DataColumn
        Private columninsadd_Price As DataColumn
        Private columninsadd_Percent As DataColumn
        Private columninsadd_PricePercent As DataColumn
        Private columninsadd_Show As DataColumn
        Private columninsadd_AgeFrom As DataColumn
        Private columninsadd_AgeTo As DataColumn
        Private columninsadd_DateFrom As DataColumn
        Private columninsadd_DateTo As DataColumn
        Private columninsadd_Discount As DataColumn
        Private columninsadd_Addition As DataColumn
        Private columninsadd_MinimumDays As DataColumn
        Private columninsadd_MaximumDays As DataColumn
        Private columninsadd_Daily As DataColumn
        Private columninsadd_Fix As DataColumn
        Private columninsadd_AgeFilter As DataColumn
        Private columninsadd_DateFilter As DataColumn
        Private columninsadd_DayFilter As DataColumn
        Private columninsadd_DailyPrice As DataColumn
        Private columninsadd_DailyMinDays As DataColumn
        Private columninsadd_DailyMaxDays As DataColumn
        Private columninsadd_FixPrice As DataColumn
        Private columninsadd_FixMinDays As DataColumn
        Private columninsadd_FixMaxDays As DataColumn
        Private columninsadd_Eu As DataColumn
        Private columninsadd_Child As DataColumn
        Private columninsadd_Junior As DataColumn
        Private columninsadd_Auto As DataColumn
        Private columnselected As DataColumn
        Private columnprice As DataColumn
        Private columnheadcount As DataColumn

        ''' <summary>
        ''' Typed counterparts of the base row events for the addition table.
        ''' </summary>
        Public Event istInsuranceAdditionRowChanging As istInsuranceAdditionRowChangeEventHandler
        Public Event istInsuranceAdditionRowChanged As istInsuranceAdditionRowChangeEventHandler
        Public Event istInsuranceAdditionRowDeleting As istInsuranceAdditionRowChangeEventHandler
        Public Event istInsuranceAdditionRowDeleted As istInsuranceAdditionRowChangeEventHandler

        ''' <summary>
        ''' "istInsuranceAddition" is the key the DataSet's InitVars uses to find this table after a
        ''' clone.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istInsuranceAddition")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Includes rows marked Deleted until changes are accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the i-th row cast to istInsuranceAdditionRow; an out-of-range index throws from
        ''' Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceAdditionRow
            Get
                Return CType(Me.Rows(index), istInsuranceAdditionRow)
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors returning the bound fields; each returns Nothing if InitVars found no
        ''' column of that name.
        ''' </summary>
        Friend ReadOnly Property insadd_UniIdColumn() As DataColumn
            Get
                Return Me.columninsadd_UniId
            End Get
        End Property

        Friend ReadOnly Property insadd_SysActiveColumn() As DataColumn
            Get
                Return Me.columninsadd_SysActive
            End Get
        End Property

        Friend ReadOnly Property insadd_insco_TechIdColumn() As DataColumn
            Get
                Return Me.columninsadd_insco_TechId
            End Get
        End Property

        Friend ReadOnly Property insadd_NameColumn() As DataColumn
            Get
                Return Me.columninsadd_Name
            End Get
        End Property

        ''' <summary>
        ''' insadd_Price, insadd_Percent and insadd_PricePercent are three separate columns, each
        ''' with its own accessor.
        ''' </summary>
        Friend ReadOnly Property insadd_PriceColumn() As DataColumn
            Get
                Return Me.columninsadd_Price
            End Get
        End Property

        Friend ReadOnly Property insadd_PercentColumn() As DataColumn
            Get
                Return Me.columninsadd_Percent
            End Get
        End Property

        Friend ReadOnly Property insadd_PricePercentColumn() As DataColumn
            Get
                Return Me.columninsadd_PricePercent
            End Get
        End Property

        Friend ReadOnly Property insadd_ShowColumn() As DataColumn
            Get
                Return Me.columninsadd_Show
            End Get
        End Property

        ''' <summary>
        ''' insadd_AgeFrom and insadd_AgeTo are separate from insadd_AgeFilter further down, just as
        ''' the date and day bounds are separate from insadd_DateFilter and insadd_DayFilter.
        ''' </summary>
        Friend ReadOnly Property insadd_AgeFromColumn() As DataColumn
            Get
                Return Me.columninsadd_AgeFrom
            End Get
        End Property

        Friend ReadOnly Property insadd_AgeToColumn() As DataColumn
            Get
                Return Me.columninsadd_AgeTo
            End Get
        End Property

        Friend ReadOnly Property insadd_DateFromColumn() As DataColumn
            Get
                Return Me.columninsadd_DateFrom
            End Get
        End Property

        Friend ReadOnly Property insadd_DateToColumn() As DataColumn
            Get
                Return Me.columninsadd_DateTo
            End Get
        End Property

        Friend ReadOnly Property insadd_DiscountColumn() As DataColumn
            Get
                Return Me.columninsadd_Discount
            End Get
        End Property

        Friend ReadOnly Property insadd_AdditionColumn() As DataColumn
            Get
                Return Me.columninsadd_Addition
            End Get
        End Property

        Friend ReadOnly Property insadd_MinimumDaysColumn() As DataColumn
            Get
                Return Me.columninsadd_MinimumDays
            End Get
        End Property

        Friend ReadOnly Property insadd_MaximumDaysColumn() As DataColumn
            Get
                Return Me.columninsadd_MaximumDays
            End Get
        End Property

        ''' <summary>
        ''' insadd_Daily and insadd_Fix each come with their own price, minimum-day and maximum-day
        ''' columns (DailyPrice, DailyMinDays, DailyMaxDays and FixPrice, FixMinDays, FixMaxDays),
        ''' separate from insadd_Price, insadd_MinimumDays and insadd_MaximumDays.
        ''' </summary>
        Friend ReadOnly Property insadd_DailyColumn() As DataColumn
            Get
                Return Me.columninsadd_Daily
            End Get
        End Property

        Friend ReadOnly Property insadd_FixColumn() As DataColumn
            Get
                Return Me.columninsadd_Fix
            End Get
        End Property

        Friend ReadOnly Property insadd_AgeFilterColumn() As DataColumn
            Get
                Return Me.columninsadd_AgeFilter
            End Get
        End Property

        Friend ReadOnly Property insadd_DateFilterColumn() As DataColumn
            Get
                Return Me.columninsadd_DateFilter
            End Get
        End Property

        Friend ReadOnly Property insadd_DayFilterColumn() As DataColumn
            Get
                Return Me.columninsadd_DayFilter
            End Get
        End Property

        Friend ReadOnly Property insadd_DailyPriceColumn() As DataColumn
            Get
                Return Me.columninsadd_DailyPrice
            End Get
        End Property

        Friend ReadOnly Property insadd_DailyMinDaysColumn() As DataColumn
            Get
                Return Me.columninsadd_DailyMinDays
            End Get
        End Property

        Friend ReadOnly Property insadd_DailyMaxDaysColumn() As DataColumn
            Get
                Return Me.columninsadd_DailyMaxDays
            End Get
        End Property

        Friend ReadOnly Property insadd_FixPriceColumn() As DataColumn
            Get
                Return Me.columninsadd_FixPrice
            End Get
        End Property

        Friend ReadOnly Property insadd_FixMinDaysColumn() As DataColumn
            Get
                Return Me.columninsadd_FixMinDays
            End Get
        End Property

        Friend ReadOnly Property insadd_FixMaxDaysColumn() As DataColumn
            Get
                Return Me.columninsadd_FixMaxDays
            End Get
        End Property

        ''' <summary>
        ''' insadd_Eu, insadd_Child, insadd_Junior and insadd_Auto are separate columns, each
        ''' returned by its own accessor.
        ''' </summary>
        Friend ReadOnly Property insadd_EuColumn() As DataColumn
            Get
                Return Me.columninsadd_Eu
            End Get
        End Property

        Friend ReadOnly Property insadd_ChildColumn() As DataColumn
            Get
                Return Me.columninsadd_Child
            End Get
        End Property

        Friend ReadOnly Property insadd_JuniorColumn() As DataColumn
            Get
                Return Me.columninsadd_Junior
            End Get
        End Property

        Friend ReadOnly Property insadd_AutoColumn() As DataColumn
            Get
                Return Me.columninsadd_Auto
            End Get
        End Property

        ''' <summary>
        ''' Same column name as in the policy table, but this accessor returns the addition table's
        ''' own column.
        ''' </summary>
        Friend ReadOnly Property selectedColumn() As DataColumn
            Get
                Return Me.columnselected
            End Get
        End Property

        ''' <summary>
        ''' Lower-case price is a different column from insadd_Price; names are matched exactly, so
        ''' the two cannot be confused by a lookup.
        ''' </summary>
        Friend ReadOnly Property priceColumn() As DataColumn
            Get
                Return Me.columnprice
            End Get
        End Property

        ''' <summary>
        ''' headcount here is a different column from insadddet_HeadCount in the addition-detail
        ''' table.
        ''' </summary>
        Friend ReadOnly Property headcountColumn() As DataColumn
            Get
                Return Me.columnheadcount
            End Get
        End Property

        ''' <summary>
        ''' Enumerates Rows, deleted rows included, as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then rebinds the copy's thirty-four column fields
        ''' through InitVars.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istInsuranceAdditionDataTable = CType(MyBase.Clone, istInsuranceAdditionDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Ensures Clone and Copy create an istInsuranceAdditionDataTable, so the cast in Clone
        ''' holds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istInsuranceAdditionDataTable()
        End Function

        ''' <summary>
        ''' Each field is bound by exact column name; an absent name leaves that field Nothing
        ''' without an error.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninsadd_UniId = MyBase.Columns("insadd_UniId")
            Me.columninsadd_SysActive = MyBase.Columns("insadd_SysActive")
            Me.columninsadd_insco_TechId = MyBase.Columns("insadd_insco_TechId")
            Me.columninsadd_Name = MyBase.Columns("insadd_Name")
            Me.columninsadd_Price = MyBase.Columns("insadd_Price")
            Me.columninsadd_Percent = MyBase.Columns("insadd_Percent")
            Me.columninsadd_PricePercent = MyBase.Columns("insadd_PricePercent")
            Me.columninsadd_Show = MyBase.Columns("insadd_Show")
            Me.columninsadd_AgeFrom = MyBase.Columns("insadd_AgeFrom")
            Me.columninsadd_AgeTo = MyBase.Columns("insadd_AgeTo")
            Me.columninsadd_DateFrom = MyBase.Columns("insadd_DateFrom")
            Me.columninsadd_DateTo = MyBase.Columns("insadd_DateTo")
            Me.columninsadd_Discount = MyBase.Columns("insadd_Discount")
            Me.columninsadd_Addition = MyBase.Columns("insadd_Addition")
            Me.columninsadd_MinimumDays = MyBase.Columns("insadd_MinimumDays")
            Me.columninsadd_MaximumDays = MyBase.Columns("insadd_MaximumDays")
            Me.columninsadd_Daily = MyBase.Columns("insadd_Daily")
            Me.columninsadd_Fix = MyBase.Columns("insadd_Fix")
            Me.columninsadd_AgeFilter = MyBase.Columns("insadd_AgeFilter")
            Me.columninsadd_DateFilter = MyBase.Columns("insadd_DateFilter")
            Me.columninsadd_DayFilter = MyBase.Columns("insadd_DayFilter")
            Me.columninsadd_DailyPrice = MyBase.Columns("insadd_DailyPrice")
            Me.columninsadd_DailyMinDays = MyBase.Columns("insadd_DailyMinDays")
            Me.columninsadd_DailyMaxDays = MyBase.Columns("insadd_DailyMaxDays")
            Me.columninsadd_FixPrice = MyBase.Columns("insadd_FixPrice")
            Me.columninsadd_FixMinDays = MyBase.Columns("insadd_FixMinDays")
            Me.columninsadd_FixMaxDays = MyBase.Columns("insadd_FixMaxDays")
            Me.columninsadd_Eu = MyBase.Columns("insadd_Eu")
            Me.columninsadd_Child = MyBase.Columns("insadd_Child")
            Me.columninsadd_Junior = MyBase.Columns("insadd_Junior")
            Me.columninsadd_Auto = MyBase.Columns("insadd_Auto")
            ' The last three lookups use names without the insadd_ prefix, so any rename of those
            ' columns has to be matched here.
            Me.columnselected = MyBase.Columns("selected")
            Me.columnprice = MyBase.Columns("price")
            Me.columnheadcount = MyBase.Columns("headcount")
        End Sub
    End Class

    Partial Public Class istInsuranceAdditionRow
    End Class

    ''' <summary>
    ''' Typed table of policy detail rows. It defines seventeen columns, makes insdet_UniId a
    ''' read-only primary key that counts down from -1, gives insdet_pass_TechId a default of 0, and
    ''' raises typed events after the base row events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceDetailDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields bound by InitClass and rebound by InitVars after a clone.
        ''' </summary>
        Private columninsdet_UniId As DataColumn
        Private columninsdet_ins_UniId As DataColumn
        Private columninsdet_pass_TechId As DataColumn
        Private columninsdet_Name As DataColumn
        Private columninsdet_PostCode As DataColumn
        Private columninsdet_City As DataColumn
        Private columninsdet_Address As DataColumn
        Private columninsdet_country_UniId As DataColumn
        Private columninsdet_DateOfBirth As DataColumn
        Private columninsdet_MaidenName As DataColumn
        Private columninsdet_Nationality As DataColumn
        Private columninsdet_MotherName As DataColumn
        Private columninsdet_PassportNumber As DataColumn
        Private columninsdet_PassportDate As DataColumn
        Private columninsdet_PassportOrg As DataColumn
        ''' <summary>
        ''' A column named respass_UniId, Integer like the passenger key column of the same name in
        ''' InsuranceFromReservationDS; nothing in this table links the two.
        ''' </summary>
        Private columnrespass_UniId As DataColumn
        Private columninsdet_Price As DataColumn

        ''' <summary>
        ''' Raised by the overrides below right after the matching base events, with the row cast to
        ''' istInsuranceDetailRow.
        ''' </summary>
        Public Event istInsuranceDetailRowChanging As istInsuranceDetailRowChangeEventHandler
        Public Event istInsuranceDetailRowChanged As istInsuranceDetailRowChangeEventHandler
        Public Event istInsuranceDetailRowDeleting As istInsuranceDetailRowChangeEventHandler
        Public Event istInsuranceDetailRowDeleted As istInsuranceDetailRowChangeEventHandler

        ''' <summary>
        ''' "istInsuranceDetail" must match the lookup string in the DataSet's InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istInsuranceDetail")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Counts rows marked Deleted as well, until changes are accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the i-th row typed; the cast holds because NewRowFromBuilder builds every row as
        ''' an istInsuranceDetailRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceDetailRow
            Get
                Return CType(Me.Rows(index), istInsuranceDetailRow)
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors exist for the seven columns that istInsuranceDetailRow exposes as typed
        ''' properties. The other ten columns are reached through the row indexer by name.
        ''' </summary>
        Friend ReadOnly Property insdet_pass_TechIdColumn() As DataColumn
            Get
                Return Me.columninsdet_pass_TechId
            End Get
        End Property

        Friend ReadOnly Property insdet_NameColumn() As DataColumn
            Get
                Return Me.columninsdet_Name
            End Get
        End Property

        Friend ReadOnly Property insdet_PostCodeColumn() As DataColumn
            Get
                Return Me.columninsdet_PostCode
            End Get
        End Property

        Friend ReadOnly Property insdet_CityColumn() As DataColumn
            Get
                Return Me.columninsdet_City
            End Get
        End Property

        Friend ReadOnly Property insdet_AddressColumn() As DataColumn
            Get
                Return Me.columninsdet_Address
            End Get
        End Property

        Friend ReadOnly Property insdet_country_UniIdColumn() As DataColumn
            Get
                Return Me.columninsdet_country_UniId
            End Get
        End Property

        Friend ReadOnly Property insdet_DateOfBirthColumn() As DataColumn
            Get
                Return Me.columninsdet_DateOfBirth
            End Get
        End Property

        ''' <summary>
        ''' For Each walks Rows, deleted rows included.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then rebinds all seventeen column fields to the copy's
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istInsuranceDetailDataTable = CType(MyBase.Clone, istInsuranceDetailDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Makes Clone and Copy create this typed class, so the cast in Clone holds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istInsuranceDetailDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every field by exact column name, including the ten without a Friend accessor;
        ''' an absent name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninsdet_UniId = MyBase.Columns("insdet_UniId")
            Me.columninsdet_ins_UniId = MyBase.Columns("insdet_ins_UniId")
            Me.columninsdet_pass_TechId = MyBase.Columns("insdet_pass_TechId")
            Me.columninsdet_Name = MyBase.Columns("insdet_Name")
            Me.columninsdet_PostCode = MyBase.Columns("insdet_PostCode")
            Me.columninsdet_City = MyBase.Columns("insdet_City")
            Me.columninsdet_Address = MyBase.Columns("insdet_Address")
            Me.columninsdet_country_UniId = MyBase.Columns("insdet_country_UniId")
            Me.columninsdet_DateOfBirth = MyBase.Columns("insdet_DateOfBirth")
            Me.columninsdet_MaidenName = MyBase.Columns("insdet_MaidenName")
            Me.columninsdet_Nationality = MyBase.Columns("insdet_Nationality")
            Me.columninsdet_MotherName = MyBase.Columns("insdet_MotherName")
            Me.columninsdet_PassportNumber = MyBase.Columns("insdet_PassportNumber")
            Me.columninsdet_PassportDate = MyBase.Columns("insdet_PassportDate")
            Me.columninsdet_PassportOrg = MyBase.Columns("insdet_PassportOrg")
            Me.columnrespass_UniId = MyBase.Columns("respass_UniId")
            Me.columninsdet_Price = MyBase.Columns("insdet_Price")
        End Sub

        ''' <summary>
        ''' Defines the seventeen columns in ordinal order, from 0 for insdet_UniId to 16 for
        ''' insdet_Price, then adds the key constraint and the auto-increment settings on
        ''' insdet_UniId.
        ''' </summary>
        Private Sub InitClass()
            Me.columninsdet_UniId = New DataColumn("insdet_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_UniId)
            Me.columninsdet_ins_UniId = New DataColumn("insdet_ins_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_ins_UniId)
            Me.columninsdet_pass_TechId = New DataColumn("insdet_pass_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_pass_TechId)
            ' Set after the column is added, so any row that never sets insdet_pass_TechId holds
            ' 0. The typed getter therefore returns 0 on a fresh row instead of throwing.
            Me.columninsdet_pass_TechId.DefaultValue = CType(0, Integer)
            Me.columninsdet_Name = New DataColumn("insdet_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_Name)
            Me.columninsdet_PostCode = New DataColumn("insdet_PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_PostCode)
            Me.columninsdet_City = New DataColumn("insdet_City", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_City)
            Me.columninsdet_Address = New DataColumn("insdet_Address", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_Address)
            Me.columninsdet_country_UniId = New DataColumn("insdet_country_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_country_UniId)
            ' Date column, read back through the insdet_DateOfBirth property as a Date.
            Me.columninsdet_DateOfBirth = New DataColumn("insdet_DateOfBirth", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_DateOfBirth)
            Me.columninsdet_MaidenName = New DataColumn("insdet_MaidenName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_MaidenName)
            Me.columninsdet_Nationality = New DataColumn("insdet_Nationality", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_Nationality)
            Me.columninsdet_MotherName = New DataColumn("insdet_MotherName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_MotherName)
            Me.columninsdet_PassportNumber = New DataColumn("insdet_PassportNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_PassportNumber)
            Me.columninsdet_PassportDate = New DataColumn("insdet_PassportDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_PassportDate)
            Me.columninsdet_PassportOrg = New DataColumn("insdet_PassportOrg", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_PassportOrg)
            Me.columnrespass_UniId = New DataColumn("respass_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_UniId)
            ' Decimal keeps the price exact in base ten, so summing detail prices gives no binary
            ' rounding error.
            Me.columninsdet_Price = New DataColumn("insdet_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsdet_Price)
            ' The True argument makes this constraint the table's primary key. Rows.Find works
            ' with an insdet_UniId value, and adding a second row with a key already in the table
            ' throws a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columninsdet_UniId}, True))
            ' New rows get keys counting down: the first is -1, the next -2, then -3. Locally
            ' added rows therefore never take a positive number.
            Me.columninsdet_UniId.AutoIncrement = True
            Me.columninsdet_UniId.AutoIncrementSeed = -1
            Me.columninsdet_UniId.AutoIncrementStep = -1
            ' The key can never be DBNull; together with the auto-increment, every new row is
            ' given a value without the caller setting one.
            Me.columninsdet_UniId.AllowDBNull = False
            ' Once a row is in the table, assigning to insdet_UniId throws, so the key can only
            ' come from the auto-increment or from loading.
            Me.columninsdet_UniId.ReadOnly = True
            Me.columninsdet_UniId.Unique = True
        End Sub

        ''' <summary>
        ''' The auto-increment value is handed out when the row is created, so a row made and never
        ''' added still uses up its number. For example, -1 added, -2 discarded and -3 added leaves
        ''' keys -1 and -3.
        ''' </summary>
        Public Function NewistInsuranceDetailRow() As istInsuranceDetailRow
            Return CType(Me.NewRow, istInsuranceDetailRow)
        End Function

        ''' <summary>
        ''' Called by NewRow, so every row of the table is an istInsuranceDetailRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istInsuranceDetailRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable for the arrays of rows it creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istInsuranceDetailRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event with the cast row and e.Action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInsuranceDetailRowChanged(Me, New istInsuranceDetailRowChangeEvent(CType(e.Row, istInsuranceDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler of either changing event that throws stops the change before it is applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInsuranceDetailRowChanging(Me, New istInsuranceDetailRowChangeEvent(CType(e.Row, istInsuranceDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' By now the row is marked Deleted, and reading its current values throws.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInsuranceDetailRowDeleted(Me, New istInsuranceDetailRowChangeEvent(CType(e.Row, istInsuranceDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInsuranceDetailRowDeleting(Me, New istInsuranceDetailRowChangeEvent(CType(e.Row, istInsuranceDetailRow), e.Action))
        End Sub
    End Class

    ''' <summary>
    ''' Typed detail row with properties for seven columns. Each getter turns the
    ''' InvalidCastException raised by converting DBNull into a StrongTypingException, and each
    ''' setter writes straight to the column.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceDetailRow
        Inherits DataRow

        ''' <summary>
        ''' The owning table, cast once so the properties can reach its Friend column accessors.
        ''' </summary>
        Private tableistInsuranceDetail As istInsuranceDetailDataTable

        ''' <summary>
        ''' The base constructor has already set Me.Table, so the cast finds the typed detail table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceDetail = CType(Me.Table, istInsuranceDetailDataTable)
        End Sub

        ''' <summary>
        ''' Reads through the column object, not by name. Because of the column default, a new row
        ''' returns 0 here rather than throwing.
        ''' </summary>
        Public Property insdet_pass_TechId() As Integer
            Get
                Try
                    ' Converting a DBNull value to Integer raises InvalidCastException; the Catch
                    ' turns it into a StrongTypingException that keeps the original as its inner
                    ' exception.
                    Return CType(Me(Me.tableistInsuranceDetail.insdet_pass_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' An Integer value cannot be Nothing, so this setter cannot put DBNull back; that
                ' needs the row indexer with DBNull.Value.
                Me(Me.tableistInsuranceDetail.insdet_pass_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This column has no default, so reading it on a new row throws StrongTypingException
        ''' until a name is assigned.
        ''' </summary>
        Public Property insdet_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceDetail.insdet_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceDetail.insdet_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as insdet_Name: DBNull on read throws StrongTypingException, and assignment
        ''' writes through the column object.
        ''' </summary>
        Public Property insdet_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceDetail.insdet_PostCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceDetail.insdet_PostCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Throws StrongTypingException while the city is DBNull.
        ''' </summary>
        Public Property insdet_City() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceDetail.insdet_CityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceDetail.insdet_CityColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Throws StrongTypingException while the address is DBNull.
        ''' </summary>
        Public Property insdet_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceDetail.insdet_AddressColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsuranceDetail.insdet_AddressColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' With no default, reading this Integer before a value is set throws StrongTypingException
        ''' instead of returning 0.
        ''' </summary>
        Public Property insdet_country_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceDetail.insdet_country_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsuranceDetail.insdet_country_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads insdet_DateOfBirth as a Date and throws StrongTypingException while the column
        ''' holds DBNull.
        ''' </summary>
        Public Property insdet_DateOfBirth() As Date
            Get
                Try
                    Return CType(Me(Me.tableistInsuranceDetail.insdet_DateOfBirthColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistInsuranceDetail.insdet_DateOfBirthColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the typed detail events: the row and its DataRowAction, both read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceDetailRowChangeEvent
        Inherits EventArgs

        Private eventRow As istInsuranceDetailRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The table's event overrides pass the cast row and e.Action; both are stored as given.
        ''' </summary>
        Public Sub New(ByVal row As istInsuranceDetailRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInsuranceDetailRow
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

    ''' <summary>
    ''' Typed table of addition detail rows with five columns, ordinals 0 to 4. insadddet_UniId is a
    ''' read-only primary key that counts down from -1, and typed events follow the base row events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceAdditionDetailDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields bound by InitClass and rebound by InitVars after a clone.
        ''' </summary>
        Private columninsadddet_UniId As DataColumn
        Private columninsadddet_ins_UniId As DataColumn
        Private columninsadddet_insadd_UniId As DataColumn
        Private columninsadddet_Price As DataColumn
        Private columninsadddet_HeadCount As DataColumn

        ''' <summary>
        ''' Raised by the overrides below right after the matching base events.
        ''' </summary>
        Public Event istInsuranceAdditionDetailRowChanging As istInsuranceAdditionDetailRowChangeEventHandler
        Public Event istInsuranceAdditionDetailRowChanged As istInsuranceAdditionDetailRowChangeEventHandler
        Public Event istInsuranceAdditionDetailRowDeleting As istInsuranceAdditionDetailRowChangeEventHandler
        Public Event istInsuranceAdditionDetailRowDeleted As istInsuranceAdditionDetailRowChangeEventHandler

        ''' <summary>
        ''' "istInsuranceAdditionDetail" must match the lookup string in the DataSet's InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istInsuranceAdditionDetail")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Counts rows marked Deleted as well, until changes are accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder builds every row as an
        ''' istInsuranceAdditionDetailRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceAdditionDetailRow
            Get
                Return CType(Me.Rows(index), istInsuranceAdditionDetailRow)
            End Get
        End Property

        ''' <summary>
        ''' For Each walks Rows, deleted rows included.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then rebinds the five column fields through InitVars.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istInsuranceAdditionDetailDataTable = CType(MyBase.Clone, istInsuranceAdditionDetailDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Makes Clone and Copy create this typed class, so the cast in Clone holds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istInsuranceAdditionDetailDataTable()
        End Function

        ''' <summary>
        ''' An absent column name leaves its field Nothing without an error.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninsadddet_UniId = MyBase.Columns("insadddet_UniId")
            Me.columninsadddet_ins_UniId = MyBase.Columns("insadddet_ins_UniId")
            Me.columninsadddet_insadd_UniId = MyBase.Columns("insadddet_insadd_UniId")
            Me.columninsadddet_Price = MyBase.Columns("insadddet_Price")
            Me.columninsadddet_HeadCount = MyBase.Columns("insadddet_HeadCount")
        End Sub

        ''' <summary>
        ''' Defines insadddet_UniId, insadddet_ins_UniId, insadddet_insadd_UniId, insadddet_Price
        ''' and insadddet_HeadCount in that order, then makes the first one the key.
        ''' </summary>
        Private Sub InitClass()
            Me.columninsadddet_UniId = New DataColumn("insadddet_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadddet_UniId)
            Me.columninsadddet_ins_UniId = New DataColumn("insadddet_ins_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadddet_ins_UniId)
            Me.columninsadddet_insadd_UniId = New DataColumn("insadddet_insadd_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadddet_insadd_UniId)
            ' Decimal keeps the price exact in base ten.
            Me.columninsadddet_Price = New DataColumn("insadddet_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadddet_Price)
            Me.columninsadddet_HeadCount = New DataColumn("insadddet_HeadCount", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsadddet_HeadCount)
            ' The True argument makes this the table's primary key. A second row with a key
            ' already in the table throws a ConstraintException, and Rows.Find works with an
            ' insadddet_UniId value.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columninsadddet_UniId}, True))
            ' New rows get -1, -2, -3 and so on, so a locally added row never takes a positive
            ' key.
            Me.columninsadddet_UniId.AutoIncrement = True
            Me.columninsadddet_UniId.AutoIncrementSeed = -1
            Me.columninsadddet_UniId.AutoIncrementStep = -1
            ' The key can be neither DBNull nor, once the row is in the table, reassigned.
            Me.columninsadddet_UniId.AllowDBNull = False
            Me.columninsadddet_UniId.ReadOnly = True
            Me.columninsadddet_UniId.Unique = True
        End Sub

        ''' <summary>
        ''' Returns a detached row that already has its negative key. The other four columns hold
        ''' DBNull until set, since none has a default.
        ''' </summary>
        Public Function NewistInsuranceAdditionDetailRow() As istInsuranceAdditionDetailRow
            Return CType(Me.NewRow, istInsuranceAdditionDetailRow)
        End Function

        ''' <summary>
        ''' Called by NewRow, so every row of the table is an istInsuranceAdditionDetailRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istInsuranceAdditionDetailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istInsuranceAdditionDetailRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event with the cast row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInsuranceAdditionDetailRowChanged(Me, New istInsuranceAdditionDetailRowChangeEvent(CType(e.Row, istInsuranceAdditionDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInsuranceAdditionDetailRowChanging(Me, New istInsuranceAdditionDetailRowChangeEvent(CType(e.Row, istInsuranceAdditionDetailRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInsuranceAdditionDetailRowDeleted(Me, New istInsuranceAdditionDetailRowChangeEvent(CType(e.Row, istInsuranceAdditionDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete, while the row can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInsuranceAdditionDetailRowDeleting(Me, New istInsuranceAdditionDetailRowChangeEvent(CType(e.Row, istInsuranceAdditionDetailRow), e.Action))
        End Sub
    End Class

    ''' <summary>
    ''' Typed addition-detail row with no column accessors; its values go through the DataRow
    ''' indexer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceAdditionDetailRow
        Inherits DataRow

        Private tableistInsuranceAdditionDetail As istInsuranceAdditionDetailDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceAdditionDetail = CType(Me.Table, istInsuranceAdditionDetailDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed addition-detail events, holding the row and its DataRowAction
    ''' read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceAdditionDetailRowChangeEvent
        Inherits EventArgs

        Private eventRow As istInsuranceAdditionDetailRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istInsuranceAdditionDetailRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInsuranceAdditionDetailRow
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

    ''' <summary>
    ''' Typed geo table with two columns, insgeo_UniId at ordinal 0 and insgeo_Name at 1, with no
    ''' key or default, so DBNull and repeated IDs are accepted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceGeoDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columninsgeo_UniId As DataColumn
        Private columninsgeo_Name As DataColumn

        Public Event istInsuranceGeoRowChanging As istInsuranceGeoRowChangeEventHandler
        Public Event istInsuranceGeoRowChanged As istInsuranceGeoRowChangeEventHandler
        Public Event istInsuranceGeoRowDeleting As istInsuranceGeoRowChangeEventHandler
        Public Event istInsuranceGeoRowDeleted As istInsuranceGeoRowChangeEventHandler

        ''' <summary>
        ''' "istInsuranceGeo" must match the lookup string in the DataSet's InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istInsuranceGeo")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceGeoRow
            Get
                Return CType(Me.Rows(index), istInsuranceGeoRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then rebinds both column fields through InitVars.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istInsuranceGeoDataTable = CType(MyBase.Clone, istInsuranceGeoDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istInsuranceGeoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columninsgeo_UniId = MyBase.Columns("insgeo_UniId")
            Me.columninsgeo_Name = MyBase.Columns("insgeo_Name")
        End Sub

        Private Sub InitClass()
            Me.columninsgeo_UniId = New DataColumn("insgeo_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsgeo_UniId)
            Me.columninsgeo_Name = New DataColumn("insgeo_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsgeo_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull.
        ''' </summary>
        Public Function NewistInsuranceGeoRow() As istInsuranceGeoRow
            Return CType(Me.NewRow, istInsuranceGeoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istInsuranceGeoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istInsuranceGeoRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInsuranceGeoRowChanged(Me, New istInsuranceGeoRowChangeEvent(CType(e.Row, istInsuranceGeoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInsuranceGeoRowChanging(Me, New istInsuranceGeoRowChangeEvent(CType(e.Row, istInsuranceGeoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInsuranceGeoRowDeleted(Me, New istInsuranceGeoRowChangeEvent(CType(e.Row, istInsuranceGeoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInsuranceGeoRowDeleting(Me, New istInsuranceGeoRowChangeEvent(CType(e.Row, istInsuranceGeoRow), e.Action))
        End Sub
    End Class

    ''' <summary>
    ''' Typed geo row with no column accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceGeoRow
        Inherits DataRow

        Private tableistInsuranceGeo As istInsuranceGeoDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceGeo = CType(Me.Table, istInsuranceGeoDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed geo events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceGeoRowChangeEvent
        Inherits EventArgs

        Private eventRow As istInsuranceGeoRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istInsuranceGeoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInsuranceGeoRow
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

    ''' <summary>
    ''' Typed country table with two columns, country_UniId at ordinal 0 and country_NameHun at 1,
    ''' with no key or default.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columncountry_UniId As DataColumn
        Private columncountry_NameHun As DataColumn

        Public Event istCountryRowChanging As istCountryRowChangeEventHandler
        Public Event istCountryRowChanged As istCountryRowChangeEventHandler
        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler
        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler

        ''' <summary>
        ''' "istCountry" must match the lookup string in the DataSet's InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCountry")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index), istCountryRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then rebinds both column fields.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone, istCountryDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istCountryDataTable()
        End Function

        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
        End Sub

        Private Sub InitClass()
            Me.columncountry_UniId = New DataColumn("country_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New DataColumn("country_NameHun", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull.
        ''' </summary>
        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow, istCountryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCountryRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event with the cast row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCountryRowChanging(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCountryRowDeleted(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCountryRowDeleting(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub
    End Class

    ''' <summary>
    ''' Typed country row with no column accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRow
        Inherits DataRow

        Private tableistCountry As istCountryDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table, istCountryDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed country events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRowChangeEvent
        Inherits EventArgs

        Private eventRow As istCountryRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istCountryRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCountryRow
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

    ''' <summary>
    ''' Typed user table with three columns, user_UniId, user_TechId and user_Name at ordinals 0 to
    ''' 2, with no key or default.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnuser_UniId As DataColumn
        Private columnuser_TechId As DataColumn
        Private columnuser_Name As DataColumn

        Public Event istUserRowChanging As istUserRowChangeEventHandler
        Public Event istUserRowChanged As istUserRowChangeEventHandler
        Public Event istUserRowDeleting As istUserRowChangeEventHandler
        Public Event istUserRowDeleted As istUserRowChangeEventHandler

        ''' <summary>
        ''' "istUser" must match the lookup string in the DataSet's InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istUser")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index), istUserRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then rebinds the three column fields.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone, istUserDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istUserDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnuser_UniId = MyBase.Columns("user_UniId")
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub

        Private Sub InitClass()
            Me.columnuser_UniId = New DataColumn("user_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_UniId)
            Me.columnuser_TechId = New DataColumn("user_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New DataColumn("user_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with all three columns DBNull.
        ''' </summary>
        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow, istUserRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istUserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istUserRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event with the cast row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istUserRowChanged(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istUserRowChanging(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istUserRowDeleted(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istUserRowDeleting(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub
    End Class

    ''' <summary>
    ''' Typed user row with no column accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserRow
        Inherits DataRow

        Private tableistUser As istUserDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table, istUserDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed user events.
    ''' </summary>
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

    ''' <summary>
    ''' Typed office table with six columns, office_UniId to office_Address at ordinals 0 to 5, with
    ''' no key or default, so repeated IDs and DBNull are accepted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istOfficeDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnoffice_UniId As DataColumn
        Private columnoffice_TechId As DataColumn
        Private columnoffice_Name As DataColumn
        Private columnoffice_PostCode As DataColumn
        Private columnoffice_City As DataColumn
        Private columnoffice_Address As DataColumn

        Public Event istOfficeRowChanging As istOfficeRowChangeEventHandler
        Public Event istOfficeRowChanged As istOfficeRowChangeEventHandler
        Public Event istOfficeRowDeleting As istOfficeRowChangeEventHandler
        Public Event istOfficeRowDeleted As istOfficeRowChangeEventHandler

        ''' <summary>
        ''' "istOffice" must match the lookup string in the DataSet's InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istOffice")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index), istOfficeRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then rebinds the six column fields.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone, istOfficeDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istOfficeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnoffice_UniId = MyBase.Columns("office_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
        End Sub

        ''' <summary>
        ''' Defines the six columns. office_UniId and office_TechId are Integer, and the four others
        ''' are String.
        ''' </summary>
        Private Sub InitClass()
            Me.columnoffice_UniId = New DataColumn("office_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_UniId)
            Me.columnoffice_TechId = New DataColumn("office_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New DataColumn("office_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columnoffice_PostCode = New DataColumn("office_PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PostCode)
            Me.columnoffice_City = New DataColumn("office_City", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_City)
            Me.columnoffice_Address = New DataColumn("office_Address", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Address)
        End Sub

        ''' <summary>
        ''' Returns a detached row with all six columns DBNull.
        ''' </summary>
        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow, istOfficeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istOfficeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istOfficeRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event with the cast row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istOfficeRowChanged(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istOfficeRowChanging(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istOfficeRowDeleted(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istOfficeRowDeleting(Me, New istOfficeRowChangeEvent(CType(e.Row, istOfficeRow), e.Action))
        End Sub
    End Class

    ''' <summary>
    ''' Typed office row with no column accessors; its values go through the DataRow indexer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istOfficeRow
        Inherits DataRow

        Private tableistOffice As istOfficeDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table, istOfficeDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed office events, holding the row and its DataRowAction read-only.
    ''' </summary>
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

End Class
