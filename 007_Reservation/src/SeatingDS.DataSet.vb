Partial Public Class SeatingDS
    Private tableistReservation As istReservationDataTable
    Private tableistReservationDetail As istReservationDetailDataTable
    Private tableistReservationDetailCont As istReservationDetailContDataTable
    Private tableistReservationPassenger As istReservationPassengerDataTable
    Private tableistHeadcountCont As istHeadcountContDataTable
    Private tableistProgram As istProgramDataTable
    Private tableistTransportLine As istTransportLineDataTable
    Private tableistTransportCont As istTransportContDataTable
    Private tableistTransportStation As istTransportStationDataTable
    Private tableistBusType As istBusTypeDataTable
    Private tableistBusType1 As istBusType1DataTable
    Private tableistBusTypeUpper As istBusTypeUpperDataTable
    Private tableistBusMap As istBusMapDataTable
    Private tableistBusMapUpper As istBusMapUpperDataTable
    Private tableistSeat As istSeatDataTable
    Private tableBusSeatPrint As BusSeatPrintDataTable
    Private tableBusSeatUpperPrint As BusSeatUpperPrintDataTable

    ''' <summary>
    ''' Builds the whole schema first and only then attaches SchemaChanged, so the seventeen tables
    ''' added by InitClass never reach the handler. After that, each removal from Tables or
    ''' Relations makes the cached table fields refresh themselves.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' InitClass has to run before the handlers are attached. It fixes the data set's name,
        ' locale and case rule and then adds the tables, so every table joins a set whose settings
        ' are already final.
        Me.InitClass
        ' One delegate instance serves both collections. SchemaChanged ignores the sender, so a
        ' change in either collection leads to the same full re-scan of tables.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        ' Relations are watched as well. Removing a relation also triggers InitVars, which rebinds
        ' every table field even though only the relation list changed.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Browsable(false) keeps this table out of property grids. Content visibility asks designer
    ''' serialization to write the table's contents rather than a reference to it. Every table
    ''' property below carries the same pair.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservation() As istReservationDataTable
        Get
            ' Returns the cached field without looking the name up again. Once this table is
            ' removed from Tables, SchemaChanged re-runs InitVars and this property starts
            ' returning Nothing.
            Return Me.tableistReservation
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationDetail() As istReservationDetailDataTable
        Get
            ' Detail rows keep resdet_res_TechId as a plain Integer column. SeatingDS.InitClass
            ' adds no DataRelation, so no cascade or parent lookup set up there links these rows
            ' to istReservation.
            Return Me.tableistReservationDetail
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationDetailCont() As istReservationDetailContDataTable
        Get
            ' Like every accessor here, this returns the live table object held by this data set,
            ' not a copy. Edits made through it change this data set directly.
            Return Me.tableistReservationDetailCont
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationPassenger() As istReservationPassengerDataTable
        Get
            Return Me.tableistReservationPassenger
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istHeadcountCont() As istHeadcountContDataTable
        Get
            ' The headcount table has two Date columns and a headcont_bustype_UniId Integer
            ' column. No constraint ties that column to istBusType's key.
            Return Me.tableistHeadcountCont
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProgram() As istProgramDataTable
        Get
            ' istProgram has a single String column, prog_Name, with no key, so the same name can
            ' occur on many rows.
            Return Me.tableistProgram
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportLine() As istTransportLineDataTable
        Get
            Return Me.tableistTransportLine
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportCont() As istTransportContDataTable
        Get
            ' The transport table's bustype_lower_UniId column has the same name as a column in
            ' istBusType. The two columns live in separate tables, and nothing in this set keeps
            ' their values in step.
            Return Me.tableistTransportCont
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportStation() As istTransportStationDataTable
        Get
            Return Me.tableistTransportStation
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBusType() As istBusTypeDataTable
        Get
            ' istBusType has a primary key on bustype_UniId, set in its InitClass, so
            ' FindBybustype_UniId works on this table without further setup.
            Return Me.tableistBusType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBusType1() As istBusType1DataTable
        Get
            ' istBusType1 is a separate table from istBusType even though the two expose columns
            ' with the same names. Its rows are istBusType1Row, and changes in one table never
            ' show up in the other.
            Return Me.tableistBusType1
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBusTypeUpper() As istBusTypeUpperDataTable
        Get
            ' The upper-deck bus type table is also separate from istBusType. Its InitVars binds
            ' seven of the bustype_ columns by name.
            Return Me.tableistBusTypeUpper
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBusMap() As istBusMapDataTable
        Get
            Return Me.tableistBusMap
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBusMapUpper() As istBusMapUpperDataTable
        Get
            ' istBusMapUpper is its own table, independent of istBusMap, so the two hold separate
            ' sets of rows.
            Return Me.tableistBusMapUpper
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istSeat() As istSeatDataTable
        Get
            ' istSeat's key counts downward from -1 for rows created in memory, as its InitClass
            ' sets up. FindByseat_UniId relies on that key.
            Return Me.tableistSeat
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BusSeatPrint() As BusSeatPrintDataTable
        Get
            ' The print tables are ordinary members of the set. Clone copies their schema and
            ' DataSet.Clear empties them, just like the booking tables.
            Return Me.tableBusSeatPrint
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BusSeatUpperPrint() As BusSeatUpperPrintDataTable
        Get
            ' BusSeatUpperPrint has one String column named row, which is read and written through
            ' BusSeatUpperPrintRow.row.
            Return Me.tableBusSeatUpperPrint
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone produces a new SeatingDS with the same schema and no rows. InitVars then makes
    ''' the typed fields of the copy point at the tables found by name in the copy's own Tables
    ''' collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because DataSet.Clone creates an instance of the runtime type, which here
        ' is SeatingDS.
        Dim cln As SeatingDS = CType(MyBase.Clone,SeatingDS)
        ' Without this call, the copy's typed accessors would not reflect the cloned tables. It
        ' has to run after the base clone has filled the copy's Tables collection.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-reads every table by its fixed name and lets each table that is found re-read its own
    ''' columns. A missing name gives Nothing and that table's step is skipped. A table stored under
    ''' the right name but of another class makes CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistReservation = CType(Me.Tables("istReservation"),istReservationDataTable)
        If (Not (Me.tableistReservation) Is Nothing) Then
            ' The table's own InitVars rebinds its column fields by name. This matters after
            ' cloning, because the cloned table's columns are new objects.
            Me.tableistReservation.InitVars
        End If
        Me.tableistReservationDetail = CType(Me.Tables("istReservationDetail"),istReservationDetailDataTable)
        If (Not (Me.tableistReservationDetail) Is Nothing) Then
            Me.tableistReservationDetail.InitVars
        End If
        Me.tableistReservationDetailCont = CType(Me.Tables("istReservationDetailCont"),istReservationDetailContDataTable)
        If (Not (Me.tableistReservationDetailCont) Is Nothing) Then
            Me.tableistReservationDetailCont.InitVars
        End If
        Me.tableistReservationPassenger = CType(Me.Tables("istReservationPassenger"),istReservationPassengerDataTable)
        If (Not (Me.tableistReservationPassenger) Is Nothing) Then
            Me.tableistReservationPassenger.InitVars
        End If
        Me.tableistHeadcountCont = CType(Me.Tables("istHeadcountCont"),istHeadcountContDataTable)
        If (Not (Me.tableistHeadcountCont) Is Nothing) Then
            Me.tableistHeadcountCont.InitVars
        End If
        Me.tableistProgram = CType(Me.Tables("istProgram"),istProgramDataTable)
        If (Not (Me.tableistProgram) Is Nothing) Then
            Me.tableistProgram.InitVars
        End If
        Me.tableistTransportLine = CType(Me.Tables("istTransportLine"),istTransportLineDataTable)
        If (Not (Me.tableistTransportLine) Is Nothing) Then
            Me.tableistTransportLine.InitVars
        End If
        Me.tableistTransportCont = CType(Me.Tables("istTransportCont"),istTransportContDataTable)
        If (Not (Me.tableistTransportCont) Is Nothing) Then
            Me.tableistTransportCont.InitVars
        End If
        Me.tableistTransportStation = CType(Me.Tables("istTransportStation"),istTransportStationDataTable)
        If (Not (Me.tableistTransportStation) Is Nothing) Then
            Me.tableistTransportStation.InitVars
        End If
        Me.tableistBusType = CType(Me.Tables("istBusType"),istBusTypeDataTable)
        If (Not (Me.tableistBusType) Is Nothing) Then
            Me.tableistBusType.InitVars
        End If
        Me.tableistBusType1 = CType(Me.Tables("istBusType1"),istBusType1DataTable)
        If (Not (Me.tableistBusType1) Is Nothing) Then
            Me.tableistBusType1.InitVars
        End If
        Me.tableistBusTypeUpper = CType(Me.Tables("istBusTypeUpper"),istBusTypeUpperDataTable)
        If (Not (Me.tableistBusTypeUpper) Is Nothing) Then
            Me.tableistBusTypeUpper.InitVars
        End If
        Me.tableistBusMap = CType(Me.Tables("istBusMap"),istBusMapDataTable)
        If (Not (Me.tableistBusMap) Is Nothing) Then
            Me.tableistBusMap.InitVars
        End If
        Me.tableistBusMapUpper = CType(Me.Tables("istBusMapUpper"),istBusMapUpperDataTable)
        If (Not (Me.tableistBusMapUpper) Is Nothing) Then
            Me.tableistBusMapUpper.InitVars
        End If
        ' The primary key and the negative auto-increment settings of istSeat belong to its schema
        ' and travel with a clone. InitVars here only refreshes the field references.
        Me.tableistSeat = CType(Me.Tables("istSeat"),istSeatDataTable)
        If (Not (Me.tableistSeat) Is Nothing) Then
            Me.tableistSeat.InitVars
        End If
        Me.tableBusSeatPrint = CType(Me.Tables("BusSeatPrint"),BusSeatPrintDataTable)
        If (Not (Me.tableBusSeatPrint) Is Nothing) Then
            Me.tableBusSeatPrint.InitVars
        End If
        ' The order of these lookups has no effect, because each one goes by name and none depends
        ' on another.
        Me.tableBusSeatUpperPrint = CType(Me.Tables("BusSeatUpperPrint"),BusSeatUpperPrintDataTable)
        If (Not (Me.tableBusSeatUpperPrint) Is Nothing) Then
            Me.tableBusSeatUpperPrint.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the data set level options and then creates and adds the tables in a fixed order. That
    ''' order becomes their index order, so Tables(0) is istReservation and Tables(16) is
    ''' BusSeatUpperPrint.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName is the root element name when the data set is written as XML.
        Me.DataSetName = "SeatingDS"
        ' An empty prefix means the XML written for this set puts no namespace prefix on its
        ' elements.
        Me.Prefix = ""
        ' Sets the XML namespace used when the set or its schema is written out.
        Me.Namespace = "http://www.tempuri.org/SeatingDS.xsd"
        ' A fixed culture drives string comparison and sorting in every table that does not set
        ' its own locale, whatever the culture of the machine running the program.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' String comparisons in Select, Find, sorting and unique constraints ignore case, so "ABC"
        ' and "abc" count as the same value.
        Me.CaseSensitive = false
        ' Constraints are checked on each change. Loading rows that briefly duplicate the keys of
        ' istBusType or istSeat fails with ConstraintException unless EnforceConstraints is first
        ' set to False.
        Me.EnforceConstraints = true
        ' The parameterless constructor of istReservationDataTable calls its InitClass, so the
        ' table is complete before it is added.
        Me.tableistReservation = New istReservationDataTable
        ' Tables.Add throws DuplicateNameException if a table with this name is already present.
        ' Once added, the table follows the set's locale and case rule unless it set its own.
        Me.Tables.Add(Me.tableistReservation)
        Me.tableistReservationDetail = New istReservationDetailDataTable
        Me.Tables.Add(Me.tableistReservationDetail)
        Me.tableistReservationDetailCont = New istReservationDetailContDataTable
        Me.Tables.Add(Me.tableistReservationDetailCont)
        Me.tableistReservationPassenger = New istReservationPassengerDataTable
        Me.Tables.Add(Me.tableistReservationPassenger)
        Me.tableistHeadcountCont = New istHeadcountContDataTable
        Me.Tables.Add(Me.tableistHeadcountCont)
        Me.tableistProgram = New istProgramDataTable
        Me.Tables.Add(Me.tableistProgram)
        Me.tableistTransportLine = New istTransportLineDataTable
        Me.Tables.Add(Me.tableistTransportLine)
        Me.tableistTransportCont = New istTransportContDataTable
        Me.Tables.Add(Me.tableistTransportCont)
        Me.tableistTransportStation = New istTransportStationDataTable
        Me.Tables.Add(Me.tableistTransportStation)
        Me.tableistBusType = New istBusTypeDataTable
        Me.Tables.Add(Me.tableistBusType)
        Me.tableistBusType1 = New istBusType1DataTable
        Me.Tables.Add(Me.tableistBusType1)
        Me.tableistBusTypeUpper = New istBusTypeUpperDataTable
        Me.Tables.Add(Me.tableistBusTypeUpper)
        Me.tableistBusMap = New istBusMapDataTable
        Me.Tables.Add(Me.tableistBusMap)
        Me.tableistBusMapUpper = New istBusMapUpperDataTable
        Me.Tables.Add(Me.tableistBusMapUpper)
        Me.tableistSeat = New istSeatDataTable
        Me.Tables.Add(Me.tableistSeat)
        Me.tableBusSeatPrint = New BusSeatPrintDataTable
        Me.Tables.Add(Me.tableBusSeatPrint)
        Me.tableBusSeatUpperPrint = New BusSeatUpperPrintDataTable
        ' BusSeatUpperPrint is added last, which places it at the highest index in Tables.
        Me.Tables.Add(Me.tableBusSeatUpperPrint)
    End Sub

    ''' <summary>
    ''' Only Remove actions trigger a refresh. When a table leaves Tables, its cached field must
    ''' stop pointing at it, so InitVars re-reads every name and the removed one comes back as
    ''' Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Add and Refresh actions are ignored here. A table added later under one of these names
        ' is therefore not picked up by this handler.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    Partial Public Class istReservationDataTable
        ''' <summary>
        ''' Each field caches one column of istReservation, filled by column name in InitVars. The
        ''' Friend column properties below return these fields.
        ''' </summary>
        Private columnres_Discount As Global.System.Data.DataColumn
        Private columnres_ContractPrinted As Global.System.Data.DataColumn
        Private columnres_VoucherPrinted As Global.System.Data.DataColumn
        Private columnres_OrderFormPrinted As Global.System.Data.DataColumn
        Private columnres_TravCondPrinted As Global.System.Data.DataColumn
        Private columnres_TravelTicketPrinted As Global.System.Data.DataColumn
        Private columnres_ClientName As Global.System.Data.DataColumn
        Private columnres_ClientPostCode As Global.System.Data.DataColumn
        Private columnres_ClientCity As Global.System.Data.DataColumn
        Private columnres_ClientAddress As Global.System.Data.DataColumn
        Private columnres_ClientCountry_UniId As Global.System.Data.DataColumn
        Private columnres_ClientPhone As Global.System.Data.DataColumn
        Private columnres_ClientMobile As Global.System.Data.DataColumn
        Private columnres_ClientFax As Global.System.Data.DataColumn
        Private columnres_ClientMail As Global.System.Data.DataColumn
        Private columnres_Program As Global.System.Data.DataColumn
        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
        Private columnres_SubNumber As Global.System.Data.DataColumn
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        Private columnres_Several As Global.System.Data.DataColumn
        Private columnres_Accomodation As Global.System.Data.DataColumn
        Private columnres_ResellerAgent As Global.System.Data.DataColumn
        Private columnres_ResellerConsignee As Global.System.Data.DataColumn
        Private columnres_media_UniId As Global.System.Data.DataColumn
        Private columnres_StornoInsurance As Global.System.Data.DataColumn
        Private columnres_OnlyTransport As Global.System.Data.DataColumn
        Private columnres_UniId As Global.System.Data.DataColumn
        Private columnres_TechId As Global.System.Data.DataColumn
        Private columnres_SysActive As Global.System.Data.DataColumn
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        Private columnres_user_TechId As Global.System.Data.DataColumn
        Private columnres_office_TechId As Global.System.Data.DataColumn
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        Private columnres_client_TechId As Global.System.Data.DataColumn
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        Private columnres_program_UniId As Global.System.Data.DataColumn
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        Private columnres_Number As Global.System.Data.DataColumn
        Private columnres_NumberSales As Global.System.Data.DataColumn
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        Private columnres_DateFrom As Global.System.Data.DataColumn
        Private columnres_DateTo As Global.System.Data.DataColumn
        Private columnres_BookingDate As Global.System.Data.DataColumn
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        Private columnres_DeadlineDate As Global.System.Data.DataColumn
        Private columnres_Adult As Global.System.Data.DataColumn
        Private columnres_Child As Global.System.Data.DataColumn
        Private columnres_Infant As Global.System.Data.DataColumn
        Private columnres_Comment As Global.System.Data.DataColumn
        Private columnres_Price As Global.System.Data.DataColumn
        Private columnres_Margin As Global.System.Data.DataColumn
        Private columnres_Brokerage As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table istReservation, the exact name SeatingDS.InitVars looks up. A different
        ''' name here would make that lookup return Nothing.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservation")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Builds a table that takes the naming and XML settings of another table but creates no
        ''' columns and calls no InitClass. The source table must belong to a DataSet, because
        ''' table.DataSet is read without a Nothing check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive is copied only when the source overrides its own DataSet's setting.
            ' Otherwise the new table keeps inheriting from whichever set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two separate CultureInfo objects for the
            ' same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the source DataSet's namespace,
            ' for the same reason as the checks above.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' These three settings are copied whatever their values, unlike the three conditional
            ' ones above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        ''' <summary>
        ''' Browsable(false) hides Count from property grids. The value is Rows.Count, which still
        ''' includes rows marked deleted until AcceptChanges runs.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Column accessors are Friend, so only code in this assembly uses them, typically to index
        ''' rows. They stay Nothing until InitClass or InitVars assigns the fields, and indexing a
        ''' row with Nothing throws.
        ''' </summary>
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        Friend ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property
        Friend ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property
        Friend ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property
        Friend ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property
        Friend ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        Friend ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property
        Friend ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property
        Friend ReadOnly Property res_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property
        Friend ReadOnly Property res_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property
        Friend ReadOnly Property res_ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property
        Friend ReadOnly Property res_ClientMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property
        Friend ReadOnly Property res_ClientFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property
        Friend ReadOnly Property res_ClientMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMail
            End Get
        End Property
        Friend ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property
        Friend ReadOnly Property res_ConfirmationPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConfirmationPrinted
            End Get
        End Property
        Friend ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property
        Friend ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property
        Friend ReadOnly Property res_orgstatus_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_orgstatus_UniId
            End Get
        End Property
        Friend ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property
        Friend ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property
        Friend ReadOnly Property res_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerAgent
            End Get
        End Property
        Friend ReadOnly Property res_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerConsignee
            End Get
        End Property
        Friend ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property
        Friend ReadOnly Property res_StornoInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoInsurance
            End Get
        End Property
        Friend ReadOnly Property res_OnlyTransportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OnlyTransport
            End Get
        End Property
        ''' <summary>
        ''' res_UniId and res_TechId are ordinary columns here. No key or uniqueness rule for them
        ''' is set in this table's shown members.
        ''' </summary>
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        Friend ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        Friend ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        Friend ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property
        Friend ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        Friend ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        Friend ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        ''' <summary>
        ''' The default indexer lets table(i) return the i-th row already cast to istReservationRow.
        ''' An index outside 0 to Count - 1 throws IndexOutOfRangeException from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationRow
            Get
                Return CType(Me.Rows(index),istReservationRow)
            End Get
        End Property
        ''' <summary>
        ''' Typed counterparts of the base RowDeleting, RowDeleted, RowChanging and RowChanged
        ''' events. The argument class istReservationRowChangeEvent carries the row as
        ''' istReservationRow together with its DataRowAction.
        ''' </summary>
        Public Event istReservationRowDeleting As istReservationRowChangeEventHandler
        Public Event istReservationRowDeleted As istReservationRowChangeEventHandler
        Public Event istReservationRowChanging As istReservationRowChangeEventHandler
        Public Event istReservationRowChanged As istReservationRowChangeEventHandler
        ''' <summary>
        ''' Adds a row created from this table. Rows.Add throws ArgumentException if the row already
        ''' belongs to this or another table.
        ''' </summary>
        Public Overloads Sub AddistReservationRow(ByVal row As istReservationRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Lets For Each walk the table itself by enumerating Rows. Items come out as Object, and
        ''' adding or removing rows during the loop makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The base Clone copies the schema and no rows. InitVars then binds the column fields of
        ''' the copy to its own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance below makes the base clone produce an
            ' istReservationDataTable.
            Dim cln As istReservationDataTable = CType(MyBase.Clone,istReservationDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' The base cloning code calls this to get a table of the right class. Returning a plain
        ''' DataTable here would break the cast in Clone.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationDataTable
        End Function
        ''' <summary>
        ''' Looks up each column by name. A missing name leaves its field Nothing without error, so
        ''' a schema lacking a column only fails later, when that column's property is used to index
        ''' a row.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnres_Discount = MyBase.Columns("res_Discount")
            Me.columnres_ContractPrinted = MyBase.Columns("res_ContractPrinted")
            Me.columnres_VoucherPrinted = MyBase.Columns("res_VoucherPrinted")
            Me.columnres_OrderFormPrinted = MyBase.Columns("res_OrderFormPrinted")
            Me.columnres_TravCondPrinted = MyBase.Columns("res_TravCondPrinted")
            Me.columnres_TravelTicketPrinted = MyBase.Columns("res_TravelTicketPrinted")
            Me.columnres_ClientName = MyBase.Columns("res_ClientName")
            Me.columnres_ClientPostCode = MyBase.Columns("res_ClientPostCode")
            Me.columnres_ClientCity = MyBase.Columns("res_ClientCity")
            Me.columnres_ClientAddress = MyBase.Columns("res_ClientAddress")
            Me.columnres_ClientCountry_UniId = MyBase.Columns("res_ClientCountry_UniId")
            Me.columnres_ClientPhone = MyBase.Columns("res_ClientPhone")
            Me.columnres_ClientMobile = MyBase.Columns("res_ClientMobile")
            Me.columnres_ClientFax = MyBase.Columns("res_ClientFax")
            Me.columnres_ClientMail = MyBase.Columns("res_ClientMail")
            Me.columnres_Program = MyBase.Columns("res_Program")
            Me.columnres_ConfirmationPrinted = MyBase.Columns("res_ConfirmationPrinted")
            Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
            Me.columnres_admin_TechId = MyBase.Columns("res_admin_TechId")
            Me.columnres_orgstatus_UniId = MyBase.Columns("res_orgstatus_UniId")
            Me.columnres_Several = MyBase.Columns("res_Several")
            Me.columnres_Accomodation = MyBase.Columns("res_Accomodation")
            Me.columnres_ResellerAgent = MyBase.Columns("res_ResellerAgent")
            Me.columnres_ResellerConsignee = MyBase.Columns("res_ResellerConsignee")
            Me.columnres_media_UniId = MyBase.Columns("res_media_UniId")
            Me.columnres_StornoInsurance = MyBase.Columns("res_StornoInsurance")
            Me.columnres_OnlyTransport = MyBase.Columns("res_OnlyTransport")
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
            Me.columnres_SysActive = MyBase.Columns("res_SysActive")
            Me.columnres_client_TechId_TourOperator = MyBase.Columns("res_client_TechId_TourOperator")
            Me.columnres_client_TechId_Sales = MyBase.Columns("res_client_TechId_Sales")
            Me.columnres_user_TechId = MyBase.Columns("res_user_TechId")
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnres_curr_UniId = MyBase.Columns("res_curr_UniId")
            Me.columnres_client_TechId = MyBase.Columns("res_client_TechId")
            Me.columnres_resstat_UniId = MyBase.Columns("res_resstat_UniId")
            Me.columnres_restype_UniId = MyBase.Columns("res_restype_UniId")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnres_transtype_UniId = MyBase.Columns("res_transtype_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_NumberSales = MyBase.Columns("res_NumberSales")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnres_ConditionalDate = MyBase.Columns("res_ConditionalDate")
            Me.columnres_DeadlineDate = MyBase.Columns("res_DeadlineDate")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Comment = MyBase.Columns("res_Comment")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_Margin = MyBase.Columns("res_Margin")
            Me.columnres_Brokerage = MyBase.Columns("res_Brokerage")
        End Sub
    End Class

    Partial Public Class istReservationRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are set once in the constructor and exposed read-only, so handlers cannot
        ''' replace the row they receive.
        ''' </summary>
        Private eventRow As istReservationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a typed row with the DataRowAction of the base event, such as Add, Change, Delete
        ''' or Commit.
        ''' </summary>
        Public Sub New(ByVal row As istReservationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row object the table reported, so changes a handler makes to it land in
        ''' the table.
        ''' </summary>
        Public ReadOnly Property Row() As istReservationRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields of the detail table, filled by InitClass when the table is built and by
        ''' InitVars after cloning or a schema reload.
        ''' </summary>
        Private columnresdet_res_TechId As Global.System.Data.DataColumn
        
        Private columnresdet_progserv_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_accom_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_transgroup_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_client_TechId As Global.System.Data.DataColumn
        
        Private columnresdet_unittype_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_realizeservice_TechId As Global.System.Data.DataColumn
        
        Private columnresdet_Name As Global.System.Data.DataColumn
        
        Private columnresdet_PriceGross As Global.System.Data.DataColumn
        
        Private columnresdet_Margin As Global.System.Data.DataColumn
        
        Private columnresdet_PriceVAT As Global.System.Data.DataColumn
        
        Private columnresdet_Brokerage As Global.System.Data.DataColumn
        
        Private columnresdet_Discount As Global.System.Data.DataColumn
        
        Private columnresdet_Person As Global.System.Data.DataColumn
        
        Private columnresdet_Amount As Global.System.Data.DataColumn
        
        Private columnresdet_PriceSum As Global.System.Data.DataColumn
        
        Private columnresdet_DateFrom As Global.System.Data.DataColumn
        
        Private columnresdet_DateTo As Global.System.Data.DataColumn
        
        Private columnresdet_supply_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_DiscountPercent As Global.System.Data.DataColumn
        
        Private columnresdet_DiscountPercentBit As Global.System.Data.DataColumn
        
        Private columnresdet_BrokeragePercent As Global.System.Data.DataColumn
        
        Private columnresdet_BrokeragePercentBit As Global.System.Data.DataColumn
        
        Private columnresdet_SupplyPrice As Global.System.Data.DataColumn
        
        Private columnresdet_servprice_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_Invoiceable As Global.System.Data.DataColumn
        
        Private columnresdet_Insured As Global.System.Data.DataColumn
        
        Private columnresdet_Generated As Global.System.Data.DataColumn
        
        Private columnresdet_resturn_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_accomroomtype_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_SysActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The parameterless constructor names the table and builds all of its columns, which is
        ''' how SeatingDS.InitClass obtains it.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservationDetail")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copy-style constructor: settings only, no columns. It reads the DataSet of the source
        ''' table, which must therefore belong to one.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The comparison uses the culture names of both locales, so only a genuinely different
            ' culture is copied.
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
        
        ''' <summary>
        ''' The row count includes rows marked deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' resdet_res_TechId and the other id columns are plain Integers. This table defines no key
        ''' or relation on them.
        ''' </summary>
        Friend ReadOnly Property resdet_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_progserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_progserv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_transgroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_transgroup_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_unittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_unittype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_realizeservice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_realizeservice_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Name
            End Get
        End Property
        
        Friend ReadOnly Property resdet_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceGross
            End Get
        End Property
        
        Friend ReadOnly Property resdet_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Margin
            End Get
        End Property
        
        Friend ReadOnly Property resdet_PriceVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceVAT
            End Get
        End Property
        
        Friend ReadOnly Property resdet_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Discount
            End Get
        End Property
        
        Friend ReadOnly Property resdet_PersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Person
            End Get
        End Property
        
        Friend ReadOnly Property resdet_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Amount
            End Get
        End Property
        
        Friend ReadOnly Property resdet_PriceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceSum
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
        
        Friend ReadOnly Property resdet_supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_supply_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property resdet_DiscountPercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DiscountPercentBit
            End Get
        End Property
        
        Friend ReadOnly Property resdet_BrokeragePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_BrokeragePercent
            End Get
        End Property
        
        Friend ReadOnly Property resdet_BrokeragePercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_BrokeragePercentBit
            End Get
        End Property
        
        Friend ReadOnly Property resdet_SupplyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_SupplyPrice
            End Get
        End Property
        
        Friend ReadOnly Property resdet_servprice_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_servprice_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_InvoiceableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Invoiceable
            End Get
        End Property
        
        Friend ReadOnly Property resdet_InsuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Insured
            End Get
        End Property
        
        Friend ReadOnly Property resdet_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Generated
            End Get
        End Property
        
        Friend ReadOnly Property resdet_resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_resturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_accomroomtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_SysActive
            End Get
        End Property
        
        ''' <summary>
        ''' The indexer returns the row cast to istReservationDetailRow. The cast holds because
        ''' NewRowFromBuilder only makes that class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationDetailRow
            Get
                Return CType(Me.Rows(index),istReservationDetailRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Declared events are raised from the On... overrides further down, and only when a
        ''' handler is attached.
        ''' </summary>
        Public Event istReservationDetailRowDeleting As istReservationDetailRowChangeEventHandler
        
        Public Event istReservationDetailRowDeleted As istReservationDetailRowChangeEventHandler
        
        Public Event istReservationDetailRowChanging As istReservationDetailRowChangeEventHandler
        
        Public Event istReservationDetailRowChanged As istReservationDetailRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add checks the row's owner; a row built by another table's NewRow is rejected with
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistReservationDetailRow(ByVal row As istReservationDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows directly, so deleted-but-unaccepted rows are included, and reading their
        ''' current values throws.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clone copies the 31 columns and their settings but none of the detail rows.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationDetailDataTable = CType(MyBase.Clone,istReservationDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base clone a fresh istReservationDetailDataTable so the typed cast in Clone
        ''' succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationDetailDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds each of the 31 column fields by name. A column missing from the collection gives
        ''' Nothing for that field only.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnresdet_res_TechId = MyBase.Columns("resdet_res_TechId")
            Me.columnresdet_progserv_UniId = MyBase.Columns("resdet_progserv_UniId")
            Me.columnresdet_accom_UniId = MyBase.Columns("resdet_accom_UniId")
            Me.columnresdet_transgroup_UniId = MyBase.Columns("resdet_transgroup_UniId")
            Me.columnresdet_client_TechId = MyBase.Columns("resdet_client_TechId")
            Me.columnresdet_unittype_UniId = MyBase.Columns("resdet_unittype_UniId")
            Me.columnresdet_realizeservice_TechId = MyBase.Columns("resdet_realizeservice_TechId")
            Me.columnresdet_Name = MyBase.Columns("resdet_Name")
            Me.columnresdet_PriceGross = MyBase.Columns("resdet_PriceGross")
            Me.columnresdet_Margin = MyBase.Columns("resdet_Margin")
            Me.columnresdet_PriceVAT = MyBase.Columns("resdet_PriceVAT")
            Me.columnresdet_Brokerage = MyBase.Columns("resdet_Brokerage")
            Me.columnresdet_Discount = MyBase.Columns("resdet_Discount")
            Me.columnresdet_Person = MyBase.Columns("resdet_Person")
            Me.columnresdet_Amount = MyBase.Columns("resdet_Amount")
            Me.columnresdet_PriceSum = MyBase.Columns("resdet_PriceSum")
            Me.columnresdet_DateFrom = MyBase.Columns("resdet_DateFrom")
            Me.columnresdet_DateTo = MyBase.Columns("resdet_DateTo")
            Me.columnresdet_supply_UniId = MyBase.Columns("resdet_supply_UniId")
            Me.columnresdet_DiscountPercent = MyBase.Columns("resdet_DiscountPercent")
            Me.columnresdet_DiscountPercentBit = MyBase.Columns("resdet_DiscountPercentBit")
            Me.columnresdet_BrokeragePercent = MyBase.Columns("resdet_BrokeragePercent")
            Me.columnresdet_BrokeragePercentBit = MyBase.Columns("resdet_BrokeragePercentBit")
            Me.columnresdet_SupplyPrice = MyBase.Columns("resdet_SupplyPrice")
            Me.columnresdet_servprice_UniId = MyBase.Columns("resdet_servprice_UniId")
            Me.columnresdet_Invoiceable = MyBase.Columns("resdet_Invoiceable")
            Me.columnresdet_Insured = MyBase.Columns("resdet_Insured")
            Me.columnresdet_Generated = MyBase.Columns("resdet_Generated")
            Me.columnresdet_resturn_UniId = MyBase.Columns("resdet_resturn_UniId")
            Me.columnresdet_accomroomtype_UniId = MyBase.Columns("resdet_accomroomtype_UniId")
            Me.columnresdet_SysActive = MyBase.Columns("resdet_SysActive")
        End Sub
        
        ''' <summary>
        ''' Creates the 31 columns in declaration order. None has a default, a key or a null
        ''' restriction, so every column of a new row starts as DBNull, duplicates are allowed, and
        ''' Rows.Find cannot be used on this table.
        ''' </summary>
        Private Sub InitClass()
            ' Nothing as the expression argument means the column stores values rather than
            ' computing them. MappingType.Element writes each value as its own child element in
            ' XML.
            Me.columnresdet_res_TechId = New Global.System.Data.DataColumn("resdet_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_res_TechId)
            Me.columnresdet_progserv_UniId = New Global.System.Data.DataColumn("resdet_progserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_progserv_UniId)
            Me.columnresdet_accom_UniId = New Global.System.Data.DataColumn("resdet_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_accom_UniId)
            Me.columnresdet_transgroup_UniId = New Global.System.Data.DataColumn("resdet_transgroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_transgroup_UniId)
            Me.columnresdet_client_TechId = New Global.System.Data.DataColumn("resdet_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_client_TechId)
            Me.columnresdet_unittype_UniId = New Global.System.Data.DataColumn("resdet_unittype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_unittype_UniId)
            Me.columnresdet_realizeservice_TechId = New Global.System.Data.DataColumn("resdet_realizeservice_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_realizeservice_TechId)
            Me.columnresdet_Name = New Global.System.Data.DataColumn("resdet_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Name)
            ' The Decimal columns hold exact base-10 values, so 0.1 added ten times gives exactly
            ' 1 rather than a binary approximation.
            Me.columnresdet_PriceGross = New Global.System.Data.DataColumn("resdet_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceGross)
            Me.columnresdet_Margin = New Global.System.Data.DataColumn("resdet_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Margin)
            Me.columnresdet_PriceVAT = New Global.System.Data.DataColumn("resdet_PriceVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceVAT)
            Me.columnresdet_Brokerage = New Global.System.Data.DataColumn("resdet_Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Brokerage)
            Me.columnresdet_Discount = New Global.System.Data.DataColumn("resdet_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Discount)
            ' resdet_Person and resdet_Amount are Integer counts. No column expression multiplies
            ' them into resdet_PriceSum here, so any total must be written by the code that fills
            ' the row.
            Me.columnresdet_Person = New Global.System.Data.DataColumn("resdet_Person", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Person)
            Me.columnresdet_Amount = New Global.System.Data.DataColumn("resdet_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Amount)
            Me.columnresdet_PriceSum = New Global.System.Data.DataColumn("resdet_PriceSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceSum)
            ' The Date columns keep both date and time. The table has no check that
            ' resdet_DateFrom comes before resdet_DateTo.
            Me.columnresdet_DateFrom = New Global.System.Data.DataColumn("resdet_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateFrom)
            Me.columnresdet_DateTo = New Global.System.Data.DataColumn("resdet_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateTo)
            Me.columnresdet_supply_UniId = New Global.System.Data.DataColumn("resdet_supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_supply_UniId)
            Me.columnresdet_DiscountPercent = New Global.System.Data.DataColumn("resdet_DiscountPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DiscountPercent)
            ' The Boolean resdet_DiscountPercentBit is a separate column beside the Decimal
            ' resdet_DiscountPercent, and the table does not tie the two together. The same holds
            ' for the brokerage pair below.
            Me.columnresdet_DiscountPercentBit = New Global.System.Data.DataColumn("resdet_DiscountPercentBit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DiscountPercentBit)
            Me.columnresdet_BrokeragePercent = New Global.System.Data.DataColumn("resdet_BrokeragePercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_BrokeragePercent)
            Me.columnresdet_BrokeragePercentBit = New Global.System.Data.DataColumn("resdet_BrokeragePercentBit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_BrokeragePercentBit)
            Me.columnresdet_SupplyPrice = New Global.System.Data.DataColumn("resdet_SupplyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_SupplyPrice)
            Me.columnresdet_servprice_UniId = New Global.System.Data.DataColumn("resdet_servprice_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_servprice_UniId)
            ' The three Boolean flags allow DBNull as a third state, which differs from False when
            ' read through IsNull.
            Me.columnresdet_Invoiceable = New Global.System.Data.DataColumn("resdet_Invoiceable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Invoiceable)
            Me.columnresdet_Insured = New Global.System.Data.DataColumn("resdet_Insured", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Insured)
            Me.columnresdet_Generated = New Global.System.Data.DataColumn("resdet_Generated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Generated)
            Me.columnresdet_resturn_UniId = New Global.System.Data.DataColumn("resdet_resturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_resturn_UniId)
            Me.columnresdet_accomroomtype_UniId = New Global.System.Data.DataColumn("resdet_accomroomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_accomroomtype_UniId)
            ' resdet_SysActive is typed String here, whereas the SysActive columns of istBusType
            ' and istSeat are Boolean. Values for this one are stored as text.
            Me.columnresdet_SysActive = New Global.System.Data.DataColumn("resdet_SysActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_SysActive)
        End Sub
        
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so this cast holds. The row stays
        ''' detached until it is passed to AddistReservationDetailRow.
        ''' </summary>
        Public Function NewistReservationDetailRow() As istReservationDetailRow
            Return CType(Me.NewRow,istReservationDetailRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this to create each row, which is what makes every row of this
        ''' table an istReservationDetailRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationDetailRow(builder)
        End Function
        
        ''' <summary>
        ''' The base table uses this type when it builds row arrays, so the results of Select can be
        ''' cast to istReservationDetailRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationDetailRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged handlers run first. The typed event follows only when at least one
        ''' handler is attached, so no argument object is built otherwise.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The tested field is the delegate VB creates behind the
            ' istReservationDetailRowChanged event. It is Nothing while no handler is attached.
            If (Not (Me.istReservationDetailRowChangedEvent) Is Nothing) Then
                ' e.Row is cast to the typed row, which holds for every row this table creates.
                RaiseEvent istReservationDetailRowChanged(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before the proposed values are committed. e.Action tells a handler
        ''' whether the row is being added or changed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationDetailRowChanging(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time RowDeleted fires the row is marked deleted. Reading its current values
        ''' throws DeletedRowInaccessibleException, so handlers read DataRowVersion.Original
        ''' instead.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationDetailRowDeleted(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowDeleting fires while the row's current values can still be read, before it is marked
        ''' deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationDetailRowDeleting(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once, unlike row.Delete, which only marks it until
        ''' AcceptChanges. A removed row therefore leaves nothing for a later update to see.
        ''' </summary>
        Public Sub RemoveistReservationDetailRow(ByVal row As istReservationDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class istReservationDetailRow
        ''' <summary>
        ''' Caches the owning table as its typed class, so the property accessors reach the column
        ''' objects without casting Table on every call.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationDetail = CType(Me.Table,istReservationDetailDataTable)
        End Sub
        ''' <summary>
        ''' Reading a DBNull value makes CType throw InvalidCastException, which is rethrown as
        ''' StrongTypingException with the cast error inside. Callers that cannot rule out DBNull
        ''' test the column with IsNull first.
        ''' </summary>
        Public Property resdet_SysActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_SysActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the column object, so a value that cannot be converted to String
                ' storage throws ArgumentException from the row indexer.
                Me(Me.tableistReservationDetail.resdet_SysActiveColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class istReservationDetailContDataTable
    End Class

    Partial Public Class istReservationDetailContRow
    End Class

    Partial Public Class istReservationPassengerDataTable
    End Class

    Partial Public Class istReservationPassengerRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istHeadcountContDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Four column fields: two Integer ids and two Dates, all created by InitClass below.
        ''' </summary>
        Private columnheadcont_UniId As Global.System.Data.DataColumn
        
        Private columnheadcont_DateFrom As Global.System.Data.DataColumn
        
        Private columnheadcont_DateTo As Global.System.Data.DataColumn
        
        Private columnheadcont_bustype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table istHeadcountCont, matching the lookup in SeatingDS.InitVars, and builds
        ''' its four columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istHeadcountCont")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Takes settings from another table but creates no columns. The column fields stay Nothing
        ''' until InitVars runs against a filled Columns collection.
        ''' </summary>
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
        
        ''' <summary>
        ''' Counts every row in Rows, deleted-but-unaccepted ones included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend accessor that gives the row class the column object it indexes by.
        ''' </summary>
        Friend ReadOnly Property headcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheadcont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property headcont_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheadcont_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property headcont_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheadcont_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property headcont_bustype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheadcont_bustype_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' table(i) returns the row already cast to istHeadcountContRow. A bad index throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istHeadcountContRow
            Get
                Return CType(Me.Rows(index),istHeadcountContRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each event passes the row as istHeadcountContRow, so handlers avoid casting e.Row
        ''' themselves.
        ''' </summary>
        Public Event istHeadcountContRowDeleting As istHeadcountContRowChangeEventHandler
        
        Public Event istHeadcountContRowDeleted As istHeadcountContRowChangeEventHandler
        
        Public Event istHeadcountContRowChanging As istHeadcountContRowChangeEventHandler
        
        Public Event istHeadcountContRowChanged As istHeadcountContRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewistHeadcountContRow. Adding it twice throws
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistHeadcountContRow(ByVal row As istHeadcountContRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumeration goes straight over Rows. Changing the rows inside the loop makes the
        ''' enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the four-column schema and no rows, then rebinds the column fields of the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istHeadcountContDataTable = CType(MyBase.Clone,istHeadcountContDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base cloning produce an istHeadcountContDataTable rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istHeadcountContDataTable
        End Function
        
        ''' <summary>
        ''' Each lookup is by column name. A missing column leaves its field Nothing, and the
        ''' matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnheadcont_UniId = MyBase.Columns("headcont_UniId")
            Me.columnheadcont_DateFrom = MyBase.Columns("headcont_DateFrom")
            Me.columnheadcont_DateTo = MyBase.Columns("headcont_DateTo")
            Me.columnheadcont_bustype_UniId = MyBase.Columns("headcont_bustype_UniId")
        End Sub
        
        ''' <summary>
        ''' None of the four columns is a key or rejects DBNull, so two rows with the same
        ''' headcont_UniId are accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnheadcont_UniId = New Global.System.Data.DataColumn("headcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheadcont_UniId)
            ' headcont_DateFrom and headcont_DateTo are independent Date columns with no rule
            ' keeping them in order.
            Me.columnheadcont_DateFrom = New Global.System.Data.DataColumn("headcont_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheadcont_DateFrom)
            Me.columnheadcont_DateTo = New Global.System.Data.DataColumn("headcont_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheadcont_DateTo)
            ' headcont_bustype_UniId is a plain Integer. No relation to istBusType.bustype_UniId
            ' checks that the id exists there.
            Me.columnheadcont_bustype_UniId = New Global.System.Data.DataColumn("headcont_bustype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheadcont_bustype_UniId)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose four columns start as DBNull, since none has a default.
        ''' </summary>
        Public Function NewistHeadcountContRow() As istHeadcountContRow
            Return CType(Me.NewRow,istHeadcountContRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow so that every row is an istHeadcountContRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istHeadcountContRow(builder)
        End Function
        
        ''' <summary>
        ''' The base table uses this type for typed row arrays, such as those Select returns.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istHeadcountContRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run first, then the typed event if anyone is listening.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istHeadcountContRowChangedEvent) Is Nothing) Then
                RaiseEvent istHeadcountContRowChanged(Me, New istHeadcountContRowChangeEvent(CType(e.Row,istHeadcountContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. e.Action distinguishes Add from Change and the
        ''' other actions.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istHeadcountContRowChangingEvent) Is Nothing) Then
                RaiseEvent istHeadcountContRowChanging(Me, New istHeadcountContRowChangeEvent(CType(e.Row,istHeadcountContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already marked deleted, so only its Original version can be read in a
        ''' handler.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istHeadcountContRowDeletedEvent) Is Nothing) Then
                RaiseEvent istHeadcountContRowDeleted(Me, New istHeadcountContRowChangeEvent(CType(e.Row,istHeadcountContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the deletion mark, while current values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istHeadcountContRowDeletingEvent) Is Nothing) Then
                RaiseEvent istHeadcountContRowDeleting(Me, New istHeadcountContRowChangeEvent(CType(e.Row,istHeadcountContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it deleted.
        ''' </summary>
        Public Sub RemoveistHeadcountContRow(ByVal row As istHeadcountContRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istHeadcountContRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor and used by every
        ''' accessor.
        ''' </summary>
        Private tableistHeadcountCont As istHeadcountContDataTable
        
        ''' <summary>
        ''' The builder comes from the table's NewRowFromBuilder. Me.Table is already the owning
        ''' istHeadcountContDataTable when the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistHeadcountCont = CType(Me.Table,istHeadcountContDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter throws StrongTypingException when the value is DBNull. Isheadcont_UniIdNull
        ''' is the check to use first.
        ''' </summary>
        Public Property headcont_UniId() As Integer
            Get
                Try 
                    ' CType on DBNull throws InvalidCastException, which the Catch below turns
                    ' into the typed exception.
                    Return CType(Me(Me.tableistHeadcountCont.headcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original cast error is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter accepts any Integer. No uniqueness rule applies to this column.
                Me(Me.tableistHeadcountCont.headcont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date getter with the same DBNull rule. A row with no date set throws here instead of
        ''' returning a default date.
        ''' </summary>
        Public Property headcont_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistHeadcountCont.headcont_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistHeadcountCont.headcont_DateFromColumn) = value
            End Set
        End Property
        
        Public Property headcont_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistHeadcountCont.headcont_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistHeadcountCont.headcont_DateToColumn) = value
            End Set
        End Property
        
        Public Property headcont_bustype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistHeadcountCont.headcont_bustype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistHeadcountCont.headcont_bustype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the column holds DBNull, which is the state of every column in a freshly
        ''' created row.
        ''' </summary>
        Public Function Isheadcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistHeadcountCont.headcont_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull.Value, which marks the row as changed just like any other assignment.
        ''' </summary>
        Public Sub Setheadcont_UniIdNull()
            Me(Me.tableistHeadcountCont.headcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the From date for DBNull before headcont_DateFrom is read.
        ''' </summary>
        Public Function Isheadcont_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistHeadcountCont.headcont_DateFromColumn)
        End Function
        
        ''' <summary>
        ''' Clears the From date. The To date is left as it is.
        ''' </summary>
        Public Sub Setheadcont_DateFromNull()
            Me(Me.tableistHeadcountCont.headcont_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isheadcont_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistHeadcountCont.headcont_DateToColumn)
        End Function
        
        Public Sub Setheadcont_DateToNull()
            Me(Me.tableistHeadcountCont.headcont_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isheadcont_bustype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistHeadcountCont.headcont_bustype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears the bus type id. Because the column allows DBNull, this never fails on
        ''' constraints.
        ''' </summary>
        Public Sub Setheadcont_bustype_UniIdNull()
            Me(Me.tableistHeadcountCont.headcont_bustype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istHeadcountContRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the row that the headcount event concerns.
        ''' </summary>
        Private eventRow As istHeadcountContRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On... overrides from the base event's row and action.
        ''' </summary>
        Public Sub New(ByVal row As istHeadcountContRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istHeadcountContRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The single column field of istProgram.
        ''' </summary>
        Private columnprog_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table istProgram and creates its one String column.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istProgram")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. The prog_Name field stays Nothing until InitVars finds the column.
        ''' </summary>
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
        
        ''' <summary>
        ''' Gives row code the prog_Name column to index with.
        ''' </summary>
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        ''' <summary>
        ''' table(i) returns istProgramRow. Valid indices run from 0 to Count - 1.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramRow
            Get
                Return CType(Me.Rows(index),istProgramRow)
            End Get
        End Property
        
        Public Event istProgramRowDeleting As istProgramRowChangeEventHandler
        
        Public Event istProgramRowDeleted As istProgramRowChangeEventHandler
        
        Public Event istProgramRowChanging As istProgramRowChangeEventHandler
        
        Public Event istProgramRowChanged As istProgramRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewistProgramRow. Because there is no key, duplicate names are
        ''' accepted.
        ''' </summary>
        Public Overloads Sub AddistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the one-column schema without rows and rebinds prog_Name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProgramDataTable = CType(MyBase.Clone,istProgramDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProgramDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds prog_Name by name, or leaves it Nothing if that column is absent.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnprog_Name = MyBase.Columns("prog_Name")
        End Sub
        
        ''' <summary>
        ''' The only column is a nullable String with no default.
        ''' </summary>
        Private Sub InitClass()
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
        End Sub
        
        ''' <summary>
        ''' The new row's prog_Name starts as DBNull, so reading it before a value is set throws.
        ''' </summary>
        Public Function NewistProgramRow() As istProgramRow
            Return CType(Me.NewRow,istProgramRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProgramRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProgramRow)
        End Function
        
        ''' <summary>
        ''' The typed RowChanged is raised after the base event and only when it has a handler.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istProgramRowChangedEvent) Is Nothing) Then
                RaiseEvent istProgramRowChanged(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a proposed change is committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istProgramRowChangingEvent) Is Nothing) Then
                RaiseEvent istProgramRowChanging(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers see the row already marked deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istProgramRowDeletedEvent) Is Nothing) Then
                RaiseEvent istProgramRowDeleted(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers see the row before it is marked deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istProgramRowDeletingEvent) Is Nothing) Then
                RaiseEvent istProgramRowDeleting(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of Rows immediately, with no deleted state left behind.
        ''' </summary>
        Public Sub RemoveistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed link to the owning istProgram table.
        ''' </summary>
        Private tableistProgram As istProgramDataTable
        
        ''' <summary>
        ''' Caches the owning table once so that prog_Name can reach its column directly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgram = CType(Me.Table,istProgramDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException instead of returning Nothing or an empty string when the
        ''' value is DBNull.
        ''' </summary>
        Public Property prog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgram.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgram.prog_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tells whether prog_Name is DBNull, letting callers avoid the exception in the getter.
        ''' </summary>
        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_NameColumn)
        End Function
        
        ''' <summary>
        ''' Sets prog_Name back to DBNull.
        ''' </summary>
        Public Sub Setprog_NameNull()
            Me(Me.tableistProgram.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The program row the event refers to.
        ''' </summary>
        Private eventRow As istProgramRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and its action unchanged. Neither can be altered afterwards.
        ''' </summary>
        Public Sub New(ByVal row As istProgramRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row exactly as passed in by the table.
        ''' </summary>
        Public ReadOnly Property Row() As istProgramRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportLineDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields of istTransportLine: two Integers, a String and a Boolean.
        ''' </summary>
        Private columntransline_UniId As Global.System.Data.DataColumn
        
        Private columntransline_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' This table holds a column named transcont_bustype_UniId, the same name as a column of
        ''' istTransportCont. They are separate columns in separate tables.
        ''' </summary>
        Private columntranscont_bustype_UniId As Global.System.Data.DataColumn
        
        Private columntransline_UseStageCont As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table istTransportLine and builds its four columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportLine")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies the source table's settings. The source must sit in a DataSet, because its
        ''' DataSet is read directly.
        ''' </summary>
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
        
        Friend ReadOnly Property transline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Name
            End Get
        End Property
        
        Friend ReadOnly Property transcont_bustype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_bustype_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for the Boolean column transline_UseStageCont.
        ''' </summary>
        Friend ReadOnly Property transline_UseStageContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_UseStageCont
            End Get
        End Property
        
        ''' <summary>
        ''' table(i) returns the i-th row as istTransportLineRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportLineRow
            Get
                Return CType(Me.Rows(index),istTransportLineRow)
            End Get
        End Property
        
        Public Event istTransportLineRowDeleting As istTransportLineRowChangeEventHandler
        
        Public Event istTransportLineRowDeleted As istTransportLineRowChangeEventHandler
        
        Public Event istTransportLineRowChanging As istTransportLineRowChangeEventHandler
        
        Public Event istTransportLineRowChanged As istTransportLineRowChangeEventHandler
        
        ''' <summary>
        ''' Accepts only rows not yet in any table. With no key defined, transline_UniId may repeat.
        ''' </summary>
        Public Overloads Sub AddistTransportLineRow(ByVal row As istTransportLineRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The clone has the four columns and no rows. InitVars binds them by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportLineDataTable = CType(MyBase.Clone,istTransportLineDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportLineDataTable
        End Function
        
        ''' <summary>
        ''' A column absent from the collection gives Nothing for its field and an error only when
        ''' that field is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntransline_UniId = MyBase.Columns("transline_UniId")
            Me.columntransline_Name = MyBase.Columns("transline_Name")
            Me.columntranscont_bustype_UniId = MyBase.Columns("transcont_bustype_UniId")
            Me.columntransline_UseStageCont = MyBase.Columns("transline_UseStageCont")
        End Sub
        
        ''' <summary>
        ''' None of the four columns is a key, so Rows.Find cannot be used on this table.
        ''' </summary>
        Private Sub InitClass()
            Me.columntransline_UniId = New Global.System.Data.DataColumn("transline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_UniId)
            Me.columntransline_Name = New Global.System.Data.DataColumn("transline_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Name)
            ' A plain Integer column; no relation ties it to istBusType.
            Me.columntranscont_bustype_UniId = New Global.System.Data.DataColumn("transcont_bustype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_bustype_UniId)
            ' The Boolean allows DBNull, so a line can have the flag unset, which
            ' Istransline_UseStageContNull detects.
            Me.columntransline_UseStageCont = New Global.System.Data.DataColumn("transline_UseStageCont", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_UseStageCont)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with all four columns DBNull.
        ''' </summary>
        Public Function NewistTransportLineRow() As istTransportLineRow
            Return CType(Me.NewRow,istTransportLineRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportLineRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportLineRow)
        End Function
        
        ''' <summary>
        ''' Raises the typed RowChanged after the base one, only when handled.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportLineRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportLineRowChanged(Me, New istTransportLineRowChangeEvent(CType(e.Row,istTransportLineRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportLineRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportLineRowChanging(Me, New istTransportLineRowChangeEvent(CType(e.Row,istTransportLineRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked deleted, when only Original values can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportLineRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportLineRowDeleted(Me, New istTransportLineRowChangeEvent(CType(e.Row,istTransportLineRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportLineRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportLineRowDeleting(Me, New istTransportLineRowChangeEvent(CType(e.Row,istTransportLineRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row instead of marking it deleted.
        ''' </summary>
        Public Sub RemoveistTransportLineRow(ByVal row As istTransportLineRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportLineRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table used by the four accessors.
        ''' </summary>
        Private tableistTransportLine As istTransportLineDataTable
        
        ''' <summary>
        ''' Stores Me.Table as istTransportLineDataTable. The cast holds because only that table's
        ''' NewRowFromBuilder creates these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportLine = CType(Me.Table,istTransportLineDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull. Istransline_UniIdNull guards the read.
        ''' </summary>
        Public Property transline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transline_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads this table's own transcont_bustype_UniId column, not the istTransportCont column
        ''' of the same name.
        ''' </summary>
        Public Property transcont_bustype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transcont_bustype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transcont_bustype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull flag throws rather than reading as False. Use Istransline_UseStageContNull to
        ''' tell the two apart.
        ''' </summary>
        Public Property transline_UseStageCont() As Boolean
            Get
                Try 
                    ' CType on DBNull to Boolean throws InvalidCastException, which becomes the
                    ' typed exception below.
                    Return CType(Me(Me.tableistTransportLine.transline_UseStageContColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_UseStageContColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the id column holds DBNull.
        ''' </summary>
        Public Function Istransline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_UniIdColumn)
        End Function
        
        Public Sub Settransline_UniIdNull()
            Me(Me.tableistTransportLine.transline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_NameColumn)
        End Function
        
        Public Sub Settransline_NameNull()
            Me(Me.tableistTransportLine.transline_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranscont_bustype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transcont_bustype_UniIdColumn)
        End Function
        
        Public Sub Settranscont_bustype_UniIdNull()
            Me(Me.tableistTransportLine.transcont_bustype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_UseStageContNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_UseStageContColumn)
        End Function
        
        ''' <summary>
        ''' Puts the flag back to DBNull, the same state a new row starts in.
        ''' </summary>
        Public Sub Settransline_UseStageContNull()
            Me(Me.tableistTransportLine.transline_UseStageContColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportLineRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The transport line row carried by the event.
        ''' </summary>
        Private eventRow As istTransportLineRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Created by the table with the base event's row and action.
        ''' </summary>
        Public Sub New(ByVal row As istTransportLineRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTransportLineRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportContDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields of istTransportCont: five Integers, two Dates and a String.
        ''' </summary>
        Private columntranscont_UniId As Global.System.Data.DataColumn
        
        Private columntranscont_transline_UniId As Global.System.Data.DataColumn
        
        Private columntranscont_bustype_UniId As Global.System.Data.DataColumn
        
        Private columntranscont_DateTimeFrom As Global.System.Data.DataColumn
        
        Private columntranscont_DateTimeTo As Global.System.Data.DataColumn
        
        Private columntranscont_Amount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' bustype_lower_UniId shares its name with a column of istBusType, but the two are
        ''' independent columns.
        ''' </summary>
        Private columnbustype_lower_UniId As Global.System.Data.DataColumn
        
        Private columntranscont_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table istTransportCont and builds its eight columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportCont")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. The eight column fields remain Nothing until InitVars binds them.
        ''' </summary>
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
        
        Friend ReadOnly Property transcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transcont_transline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_transline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transcont_bustype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_bustype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transcont_DateTimeFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_DateTimeFrom
            End Get
        End Property
        
        Friend ReadOnly Property transcont_DateTimeToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_DateTimeTo
            End Get
        End Property
        
        ''' <summary>
        ''' Gives access to transcont_Amount, a plain Integer column.
        ''' </summary>
        Friend ReadOnly Property transcont_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_Amount
            End Get
        End Property
        
        Friend ReadOnly Property bustype_lower_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_lower_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transcont_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_Name
            End Get
        End Property
        
        ''' <summary>
        ''' table(i) returns an istTransportContRow. An index of Count or more throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportContRow
            Get
                Return CType(Me.Rows(index),istTransportContRow)
            End Get
        End Property
        
        Public Event istTransportContRowDeleting As istTransportContRowChangeEventHandler
        
        Public Event istTransportContRowDeleted As istTransportContRowChangeEventHandler
        
        Public Event istTransportContRowChanging As istTransportContRowChangeEventHandler
        
        Public Event istTransportContRowChanged As istTransportContRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row from this table. With no key, rows with equal ids are all accepted.
        ''' </summary>
        Public Overloads Sub AddistTransportContRow(ByVal row As istTransportContRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the eight-column schema only, then rebinds the column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportContDataTable = CType(MyBase.Clone,istTransportContDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportContDataTable
        End Function
        
        ''' <summary>
        ''' Binds the eight fields by column name. A missing name leaves Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntranscont_UniId = MyBase.Columns("transcont_UniId")
            Me.columntranscont_transline_UniId = MyBase.Columns("transcont_transline_UniId")
            Me.columntranscont_bustype_UniId = MyBase.Columns("transcont_bustype_UniId")
            Me.columntranscont_DateTimeFrom = MyBase.Columns("transcont_DateTimeFrom")
            Me.columntranscont_DateTimeTo = MyBase.Columns("transcont_DateTimeTo")
            Me.columntranscont_Amount = MyBase.Columns("transcont_Amount")
            Me.columnbustype_lower_UniId = MyBase.Columns("bustype_lower_UniId")
            Me.columntranscont_Name = MyBase.Columns("transcont_Name")
        End Sub
        
        ''' <summary>
        ''' No column here is a key or disallows DBNull, so Rows.Find cannot be used and new rows
        ''' start fully empty.
        ''' </summary>
        Private Sub InitClass()
            Me.columntranscont_UniId = New Global.System.Data.DataColumn("transcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_UniId)
            Me.columntranscont_transline_UniId = New Global.System.Data.DataColumn("transcont_transline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_transline_UniId)
            Me.columntranscont_bustype_UniId = New Global.System.Data.DataColumn("transcont_bustype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_bustype_UniId)
            ' Both DateTime columns keep the time of day. Nothing checks that From is not after
            ' To.
            Me.columntranscont_DateTimeFrom = New Global.System.Data.DataColumn("transcont_DateTimeFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeFrom)
            Me.columntranscont_DateTimeTo = New Global.System.Data.DataColumn("transcont_DateTimeTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeTo)
            ' transcont_Amount is a plain Integer with no range check, so zero or negative values
            ' are accepted.
            Me.columntranscont_Amount = New Global.System.Data.DataColumn("transcont_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_Amount)
            ' No relation ties this column to istBusType, so an id with no matching bus type is
            ' still stored.
            Me.columnbustype_lower_UniId = New Global.System.Data.DataColumn("bustype_lower_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_lower_UniId)
            Me.columntranscont_Name = New Global.System.Data.DataColumn("transcont_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_Name)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row. Every column is DBNull until set.
        ''' </summary>
        Public Function NewistTransportContRow() As istTransportContRow
            Return CType(Me.NewRow,istTransportContRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportContRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportContRow)
        End Function
        
        ''' <summary>
        ''' The typed event fires after the base RowChanged and only when subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportContRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportContRowChanged(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Lets handlers inspect a change before it is committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportContRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportContRowChanging(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is marked deleted by now, so current values cannot be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportContRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportContRowDeleted(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the deletion mark is applied.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportContRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportContRowDeleting(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row at once, leaving no deleted row behind for later processing.
        ''' </summary>
        Public Sub RemoveistTransportContRow(ByVal row As istTransportContRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportContRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner reference used by every accessor in this row.
        ''' </summary>
        Private tableistTransportCont As istTransportContDataTable
        
        ''' <summary>
        ''' Caches the owning table cast to istTransportContDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportCont = CType(Me.Table,istTransportContDataTable)
        End Sub
        
        Public Property transcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transcont_transline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_transline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transcont_transline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transcont_bustype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_bustype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transcont_bustype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull instead of returning Date.MinValue.
        ''' </summary>
        Public Property transcont_DateTimeFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_DateTimeFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transcont_DateTimeFromColumn) = value
            End Set
        End Property
        
        Public Property transcont_DateTimeTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_DateTimeToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transcont_DateTimeToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading an unset amount throws, because DBNull cannot become an Integer.
        ''' </summary>
        Public Property transcont_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transcont_AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads this table's bustype_lower_UniId column, not istBusType's column of the same name.
        ''' </summary>
        Public Property bustype_lower_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.bustype_lower_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.bustype_lower_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws when the name is DBNull. Istranscont_NameNull avoids that.
        ''' </summary>
        Public Property transcont_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transcont_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when transcont_UniId holds DBNull.
        ''' </summary>
        Public Function Istranscont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears transcont_UniId. Because the column allows DBNull, this cannot violate a
        ''' constraint.
        ''' </summary>
        Public Sub Settranscont_UniIdNull()
            Me(Me.tableistTransportCont.transcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranscont_transline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_transline_UniIdColumn)
        End Function
        
        Public Sub Settranscont_transline_UniIdNull()
            Me(Me.tableistTransportCont.transcont_transline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranscont_bustype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_bustype_UniIdColumn)
        End Function
        
        Public Sub Settranscont_bustype_UniIdNull()
            Me(Me.tableistTransportCont.transcont_bustype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranscont_DateTimeFromNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_DateTimeFromColumn)
        End Function
        
        Public Sub Settranscont_DateTimeFromNull()
            Me(Me.tableistTransportCont.transcont_DateTimeFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranscont_DateTimeToNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_DateTimeToColumn)
        End Function
        
        Public Sub Settranscont_DateTimeToNull()
            Me(Me.tableistTransportCont.transcont_DateTimeToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks transcont_Amount for DBNull before it is read as an Integer.
        ''' </summary>
        Public Function Istranscont_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_AmountColumn)
        End Function
        
        Public Sub Settranscont_AmountNull()
            Me(Me.tableistTransportCont.transcont_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards a read of bustype_lower_UniId.
        ''' </summary>
        Public Function Isbustype_lower_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.bustype_lower_UniIdColumn)
        End Function
        
        Public Sub Setbustype_lower_UniIdNull()
            Me(Me.tableistTransportCont.bustype_lower_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranscont_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_NameColumn)
        End Function
        
        Public Sub Settranscont_NameNull()
            Me(Me.tableistTransportCont.transcont_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportContRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The transport row carried by this event.
        ''' </summary>
        Private eventRow As istTransportContRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the row and action given by the table's On... override.
        ''' </summary>
        Public Sub New(ByVal row As istTransportContRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTransportContRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields of istTransportStation: three Integers and a String.
        ''' </summary>
        Private columntransstation_UniId As Global.System.Data.DataColumn
        
        Private columntransstation_transline_UniId As Global.System.Data.DataColumn
        
        Private columntransstation_Number As Global.System.Data.DataColumn
        
        Private columntransstation_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table istTransportStation and builds its columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportStation")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copy-style constructor. It creates no columns and needs the source to belong to a
        ''' DataSet.
        ''' </summary>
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
        
        Friend ReadOnly Property transstation_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transstation_transline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_transline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transstation_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_Number
            End Get
        End Property
        
        Friend ReadOnly Property transstation_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at position index, typed as istTransportStationRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportStationRow
            Get
                Return CType(Me.Rows(index),istTransportStationRow)
            End Get
        End Property
        
        Public Event istTransportStationRowDeleting As istTransportStationRowChangeEventHandler
        
        Public Event istTransportStationRowDeleted As istTransportStationRowChangeEventHandler
        
        Public Event istTransportStationRowChanging As istTransportStationRowChangeEventHandler
        
        Public Event istTransportStationRowChanged As istTransportStationRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached station row. There is no key, so numbers and names may repeat.
        ''' </summary>
        Public Overloads Sub AddistTransportStationRow(ByVal row As istTransportStationRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema, not the rows, and rebinds the column fields of the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportStationDataTable = CType(MyBase.Clone,istTransportStationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportStationDataTable
        End Function
        
        ''' <summary>
        ''' Looks up all four columns by name, leaving Nothing for any that are missing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntransstation_UniId = MyBase.Columns("transstation_UniId")
            Me.columntransstation_transline_UniId = MyBase.Columns("transstation_transline_UniId")
            Me.columntransstation_Number = MyBase.Columns("transstation_Number")
            Me.columntransstation_Name = MyBase.Columns("transstation_Name")
        End Sub
        
        ''' <summary>
        ''' All four columns allow DBNull and none is a key.
        ''' </summary>
        Private Sub InitClass()
            Me.columntransstation_UniId = New Global.System.Data.DataColumn("transstation_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_UniId)
            Me.columntransstation_transline_UniId = New Global.System.Data.DataColumn("transstation_transline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_transline_UniId)
            ' transstation_Number is an ordinary Integer. The table neither sorts by it nor makes
            ' it unique.
            Me.columntransstation_Number = New Global.System.Data.DataColumn("transstation_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_Number)
            Me.columntransstation_Name = New Global.System.Data.DataColumn("transstation_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_Name)
        End Sub
        
        ''' <summary>
        ''' The returned row has every column DBNull until set.
        ''' </summary>
        Public Function NewistTransportStationRow() As istTransportStationRow
            Return CType(Me.NewRow,istTransportStationRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportStationRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportStationRow)
        End Function
        
        ''' <summary>
        ''' Raises the typed event after the base one, only when handled.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportStationRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportStationRowChanged(Me, New istTransportStationRowChangeEvent(CType(e.Row,istTransportStationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportStationRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportStationRowChanging(Me, New istTransportStationRowChangeEvent(CType(e.Row,istTransportStationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already marked deleted, so its current values cannot be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportStationRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportStationRowDeleted(Me, New istTransportStationRowChangeEvent(CType(e.Row,istTransportStationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportStationRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportStationRowDeleting(Me, New istTransportStationRowChangeEvent(CType(e.Row,istTransportStationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Drops the row from Rows immediately.
        ''' </summary>
        Public Sub RemoveistTransportStationRow(ByVal row As istTransportStationRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table cached by the constructor.
        ''' </summary>
        Private tableistTransportStation As istTransportStationDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportStation = CType(Me.Table,istTransportStationDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException when the id is DBNull.
        ''' </summary>
        Public Property transstation_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transstation_transline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_transline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_transline_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws when the number is DBNull. Istransstation_NumberNull tests that first.
        ''' </summary>
        Public Property transstation_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_NumberColumn) = value
            End Set
        End Property
        
        Public Property transstation_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for DBNull in transstation_UniId, as in a freshly created row.
        ''' </summary>
        Public Function Istransstation_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_UniIdColumn)
        End Function
        
        Public Sub Settransstation_UniIdNull()
            Me(Me.tableistTransportStation.transstation_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransstation_transline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_transline_UniIdColumn)
        End Function
        
        Public Sub Settransstation_transline_UniIdNull()
            Me(Me.tableistTransportStation.transstation_transline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransstation_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_NumberColumn)
        End Function
        
        Public Sub Settransstation_NumberNull()
            Me(Me.tableistTransportStation.transstation_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards a read of the station name.
        ''' </summary>
        Public Function Istransstation_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_NameColumn)
        End Function
        
        Public Sub Settransstation_NameNull()
            Me(Me.tableistTransportStation.transstation_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istTransportStationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the station row and the action taken on it.
        ''' </summary>
        Public Sub New(ByVal row As istTransportStationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTransportStationRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields of istBusType. bustype_UniId is the primary key set up in InitClass.
        ''' </summary>
        Private columnbustype_UniId As Global.System.Data.DataColumn
        
        Private columnbustype_Name As Global.System.Data.DataColumn
        
        Private columnbustype_Rows As Global.System.Data.DataColumn
        
        Private columnbustype_Cols As Global.System.Data.DataColumn
        
        Private columnbustype_MaxSpace As Global.System.Data.DataColumn
        
        Private columnbustype_UpperDeck As Global.System.Data.DataColumn
        
        Private columnbustype_lower_UniId As Global.System.Data.DataColumn
        
        Private columnbustype_SysActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table istBusType and builds its columns and key.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istBusType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. The key and columns come from InitClass, which this constructor
        ''' does not call.
        ''' </summary>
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
        
        ''' <summary>
        ''' Count includes rows marked deleted, so it can exceed the number of live bus types.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for the key column that FindBybustype_UniId searches.
        ''' </summary>
        Friend ReadOnly Property bustype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property bustype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_Name
            End Get
        End Property
        
        Friend ReadOnly Property bustype_RowsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_Rows
            End Get
        End Property
        
        Friend ReadOnly Property bustype_ColsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_Cols
            End Get
        End Property
        
        Friend ReadOnly Property bustype_MaxSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_MaxSpace
            End Get
        End Property
        
        Friend ReadOnly Property bustype_UpperDeckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_UpperDeck
            End Get
        End Property
        
        Friend ReadOnly Property bustype_lower_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_lower_UniId
            End Get
        End Property
        
        Friend ReadOnly Property bustype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_SysActive
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the i-th row as istBusTypeRow, in Rows order rather than key order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istBusTypeRow
            Get
                Return CType(Me.Rows(index),istBusTypeRow)
            End Get
        End Property
        
        Public Event istBusTypeRowDeleting As istBusTypeRowChangeEventHandler
        
        Public Event istBusTypeRowDeleted As istBusTypeRowChangeEventHandler
        
        Public Event istBusTypeRowChanging As istBusTypeRowChangeEventHandler
        
        Public Event istBusTypeRowChanged As istBusTypeRowChangeEventHandler
        
        ''' <summary>
        ''' With constraints enforced, adding a row whose bustype_UniId already exists throws
        ''' ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistBusTypeRow(ByVal row As istBusTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Looks up a bus type by its primary key. For example, FindBybustype_UniId(5) returns the
        ''' row whose key is 5, or Nothing if no row has it.
        ''' </summary>
        Public Function FindBybustype_UniId(ByVal bustype_UniId As Integer) As istBusTypeRow
            ' The key is wrapped in a one-element array because the primary key has exactly one
            ' column. Rows.Find needs the primary key that InitClass defines.
            Return CType(Me.Rows.Find(New Object() {bustype_UniId}),istBusTypeRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The clone keeps the primary key and auto-increment settings but no rows.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBusTypeDataTable = CType(MyBase.Clone,istBusTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBusTypeDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the eight column fields by name after cloning.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbustype_UniId = MyBase.Columns("bustype_UniId")
            Me.columnbustype_Name = MyBase.Columns("bustype_Name")
            Me.columnbustype_Rows = MyBase.Columns("bustype_Rows")
            Me.columnbustype_Cols = MyBase.Columns("bustype_Cols")
            Me.columnbustype_MaxSpace = MyBase.Columns("bustype_MaxSpace")
            Me.columnbustype_UpperDeck = MyBase.Columns("bustype_UpperDeck")
            Me.columnbustype_lower_UniId = MyBase.Columns("bustype_lower_UniId")
            Me.columnbustype_SysActive = MyBase.Columns("bustype_SysActive")
        End Sub
        
        ''' <summary>
        ''' Builds eight columns and makes bustype_UniId a non-null, auto-numbered primary key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnbustype_UniId = New Global.System.Data.DataColumn("bustype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_UniId)
            Me.columnbustype_Name = New Global.System.Data.DataColumn("bustype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_Name)
            Me.columnbustype_Rows = New Global.System.Data.DataColumn("bustype_Rows", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_Rows)
            Me.columnbustype_Cols = New Global.System.Data.DataColumn("bustype_Cols", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_Cols)
            Me.columnbustype_MaxSpace = New Global.System.Data.DataColumn("bustype_MaxSpace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_MaxSpace)
            ' bustype_UpperDeck is a nullable Boolean, independent of any other table.
            Me.columnbustype_UpperDeck = New Global.System.Data.DataColumn("bustype_UpperDeck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_UpperDeck)
            ' bustype_lower_UniId is a plain Integer. No self-relation checks that it names
            ' another row of this table.
            Me.columnbustype_lower_UniId = New Global.System.Data.DataColumn("bustype_lower_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_lower_UniId)
            ' bustype_SysActive is Boolean here, unlike the String resdet_SysActive of the detail
            ' table.
            Me.columnbustype_SysActive = New Global.System.Data.DataColumn("bustype_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_SysActive)
            ' The True argument makes this unique constraint the table's primary key, which is
            ' what Rows.Find requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnbustype_UniId}, true))
            ' With the default seed of 0 and step of 1, new rows receive 0, 1, 2 and so on unless
            ' a value is set.
            Me.columnbustype_UniId.AutoIncrement = true
            ' The key can never hold DBNull. Setting it to DBNull throws NoNullAllowedException,
            ' and auto-increment fills it for new rows.
            Me.columnbustype_UniId.AllowDBNull = false
            ' Marks the column unique as well. A second row with an existing key fails while
            ' constraints are enforced.
            Me.columnbustype_UniId.Unique = true
        End Sub
        
        ''' <summary>
        ''' The new row already carries its auto-numbered key. The other columns start as DBNull.
        ''' </summary>
        Public Function NewistBusTypeRow() As istBusTypeRow
            Return CType(Me.NewRow,istBusTypeRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow, so every row of this table is an istBusTypeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBusTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBusTypeRow)
        End Function
        
        ''' <summary>
        ''' The base event goes first, then the typed one if handled.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istBusTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istBusTypeRowChanged(Me, New istBusTypeRowChangeEvent(CType(e.Row,istBusTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istBusTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istBusTypeRowChanging(Me, New istBusTypeRowChangeEvent(CType(e.Row,istBusTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers see the bus type row already marked deleted, so only its Original values can be
        ''' read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istBusTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istBusTypeRowDeleted(Me, New istBusTypeRowChangeEvent(CType(e.Row,istBusTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istBusTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istBusTypeRowDeleting(Me, New istBusTypeRowChangeEvent(CType(e.Row,istBusTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row at once. Its key becomes free for a new row.
        ''' </summary>
        Public Sub RemoveistBusTypeRow(ByVal row As istBusTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusTypeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table cached for the accessors.
        ''' </summary>
        Private tableistBusType As istBusTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBusType = CType(Me.Table,istBusTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' This accessor has no Try/Catch, because the key column rejects DBNull and so always
        ''' holds an Integer.
        ''' </summary>
        Public Property bustype_UniId() As Integer
            Get
                ' The key value is never DBNull, so the cast to Integer succeeds.
                Return CType(Me(Me.tableistBusType.bustype_UniIdColumn),Integer)
            End Get
            Set
                ' Changing the key to a value another row already has throws ConstraintException
                ' while constraints are enforced.
                Me(Me.tableistBusType.bustype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name may be DBNull, and reading it then throws StrongTypingException.
        ''' </summary>
        Public Property bustype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_NameColumn) = value
            End Set
        End Property
        
        Public Property bustype_Rows() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_RowsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_RowsColumn) = value
            End Set
        End Property
        
        Public Property bustype_Cols() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_ColsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_ColsColumn) = value
            End Set
        End Property
        
        Public Property bustype_MaxSpace() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_MaxSpaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_MaxSpaceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull deck flag throws rather than reading as False.
        ''' </summary>
        Public Property bustype_UpperDeck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_UpperDeckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_UpperDeckColumn) = value
            End Set
        End Property
        
        Public Property bustype_lower_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_lower_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_lower_UniIdColumn) = value
            End Set
        End Property
        
        Public Property bustype_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no null check for bustype_UniId, since that column can never be DBNull.
        ''' </summary>
        Public Function Isbustype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_NameColumn)
        End Function
        
        Public Sub Setbustype_NameNull()
            Me(Me.tableistBusType.bustype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_RowsNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_RowsColumn)
        End Function
        
        Public Sub Setbustype_RowsNull()
            Me(Me.tableistBusType.bustype_RowsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_ColsNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_ColsColumn)
        End Function
        
        Public Sub Setbustype_ColsNull()
            Me(Me.tableistBusType.bustype_ColsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_MaxSpaceNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_MaxSpaceColumn)
        End Function
        
        Public Sub Setbustype_MaxSpaceNull()
            Me(Me.tableistBusType.bustype_MaxSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_UpperDeckNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_UpperDeckColumn)
        End Function
        
        Public Sub Setbustype_UpperDeckNull()
            Me(Me.tableistBusType.bustype_UpperDeckColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests bustype_lower_UniId, which is DBNull on new rows until it is set.
        ''' </summary>
        Public Function Isbustype_lower_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_lower_UniIdColumn)
        End Function
        
        Public Sub Setbustype_lower_UniIdNull()
            Me(Me.tableistBusType.bustype_lower_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the Boolean SysActive flag for DBNull.
        ''' </summary>
        Public Function Isbustype_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_SysActiveColumn)
        End Function
        
        Public Sub Setbustype_SysActiveNull()
            Me(Me.tableistBusType.bustype_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The bus type row the event refers to.
        ''' </summary>
        Private eventRow As istBusTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the row and action passed by the table.
        ''' </summary>
        Public Sub New(ByVal row As istBusTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istBusTypeRow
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
        Partial Public Class istBusType1DataTable
        ''' <summary>
        ''' Names the table istBusType1, the name SeatingDS.InitVars looks up, and runs its
        ''' InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istBusType1")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copies settings from another table. The source's DataSet must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        ''' <summary>
        ''' Number of rows in this table, deleted-but-unaccepted ones included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Column accessors here return this table's own fields, which are separate from
        ''' istBusType's columns of the same names.
        ''' </summary>
        Friend ReadOnly Property bustype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_UniId
            End Get
        End Property
        Friend ReadOnly Property bustype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_SysActive
            End Get
        End Property
        Friend ReadOnly Property bustype_UpperDeckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_UpperDeck
            End Get
        End Property
        Friend ReadOnly Property bustype_lower_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_lower_UniId
            End Get
        End Property
        Friend ReadOnly Property bustype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_Name
            End Get
        End Property
        Friend ReadOnly Property bustype_RowsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_Rows
            End Get
        End Property
        Friend ReadOnly Property bustype_ColsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_Cols
            End Get
        End Property
        Friend ReadOnly Property bustype_MaxSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_MaxSpace
            End Get
        End Property
        ''' <summary>
        ''' Returns the row typed as istBusType1Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istBusType1Row
            Get
                Return CType(Me.Rows(index),istBusType1Row)
            End Get
        End Property
        ''' <summary>
        ''' Adds a detached istBusType1Row. A row from istBusType cannot be added here.
        ''' </summary>
        Public Sub AddistBusType1Row(ByVal row As istBusType1Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class istBusType1Row
    End Class

    Partial Public Class istBusTypeUpperDataTable
        ''' <summary>
        ''' Names the table istBusTypeUpper and builds it through InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istBusTypeUpper")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copy-style constructor with the same conditional copying of case rule, locale and
        ''' namespace as the other tables.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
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
        ''' <summary>
        ''' These accessors return the fields that InitVars below binds by column name.
        ''' </summary>
        Friend ReadOnly Property bustype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_UniId
            End Get
        End Property
        Friend ReadOnly Property bustype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_Name
            End Get
        End Property
        Friend ReadOnly Property bustype_RowsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_Rows
            End Get
        End Property
        Friend ReadOnly Property bustype_ColsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_Cols
            End Get
        End Property
        Friend ReadOnly Property bustype_MaxSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_MaxSpace
            End Get
        End Property
        Friend ReadOnly Property bustype_UpperDeckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_UpperDeck
            End Get
        End Property
        Friend ReadOnly Property bustype_lower_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_lower_UniId
            End Get
        End Property
        ''' <summary>
        ''' Returns the i-th row as istBusTypeUpperRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istBusTypeUpperRow
            Get
                Return CType(Me.Rows(index),istBusTypeUpperRow)
            End Get
        End Property
        ''' <summary>
        ''' Adds a detached upper bus type row to this table only.
        ''' </summary>
        Public Overloads Sub AddistBusTypeUpperRow(ByVal row As istBusTypeUpperRow)
            Me.Rows.Add(row)
        End Sub
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Copies the schema without rows and rebinds the column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBusTypeUpperDataTable = CType(MyBase.Clone,istBusTypeUpperDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Makes base cloning produce an istBusTypeUpperDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBusTypeUpperDataTable
        End Function
        ''' <summary>
        ''' Binds seven columns by name. Unlike istBusType1, no SysActive field is bound here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbustype_UniId = MyBase.Columns("bustype_UniId")
            Me.columnbustype_Name = MyBase.Columns("bustype_Name")
            Me.columnbustype_Rows = MyBase.Columns("bustype_Rows")
            Me.columnbustype_Cols = MyBase.Columns("bustype_Cols")
            Me.columnbustype_MaxSpace = MyBase.Columns("bustype_MaxSpace")
            Me.columnbustype_UpperDeck = MyBase.Columns("bustype_UpperDeck")
            Me.columnbustype_lower_UniId = MyBase.Columns("bustype_lower_UniId")
        End Sub
    End Class

    Partial Public Class istBusTypeUpperRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusMapDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields of istBusMap: three Integers and a String.
        ''' </summary>
        Private columnbusmap_UniId As Global.System.Data.DataColumn
        
        Private columnbusmap_Row As Global.System.Data.DataColumn
        
        Private columnbusmap_Col As Global.System.Data.DataColumn
        
        Private columnbusmap_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table istBusMap and builds its four columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istBusMap")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only, with no columns created.
        ''' </summary>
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
        
        ''' <summary>
        ''' Accessor for busmap_UniId, which this table does not make a key.
        ''' </summary>
        Friend ReadOnly Property busmap_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusmap_UniId
            End Get
        End Property
        
        Friend ReadOnly Property busmap_RowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusmap_Row
            End Get
        End Property
        
        Friend ReadOnly Property busmap_ColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusmap_Col
            End Get
        End Property
        
        Friend ReadOnly Property busmap_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbusmap_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the i-th map row as istBusMapRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istBusMapRow
            Get
                Return CType(Me.Rows(index),istBusMapRow)
            End Get
        End Property
        
        Public Event istBusMapRowDeleting As istBusMapRowChangeEventHandler
        
        Public Event istBusMapRowDeleted As istBusMapRowChangeEventHandler
        
        Public Event istBusMapRowChanging As istBusMapRowChangeEventHandler
        
        Public Event istBusMapRowChanged As istBusMapRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached map row. Two rows with the same busmap_Row and busmap_Col are both
        ''' accepted.
        ''' </summary>
        Public Overloads Sub AddistBusMapRow(ByVal row As istBusMapRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the map schema, not its rows.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBusMapDataTable = CType(MyBase.Clone,istBusMapDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBusMapDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the four fields by column name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbusmap_UniId = MyBase.Columns("busmap_UniId")
            Me.columnbusmap_Row = MyBase.Columns("busmap_Row")
            Me.columnbusmap_Col = MyBase.Columns("busmap_Col")
            Me.columnbusmap_Name = MyBase.Columns("busmap_Name")
        End Sub
        
        ''' <summary>
        ''' All four columns are nullable and none is a key, so Rows.Find cannot be used here.
        ''' </summary>
        Private Sub InitClass()
            Me.columnbusmap_UniId = New Global.System.Data.DataColumn("busmap_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusmap_UniId)
            ' busmap_Row and busmap_Col are plain Integers with no range check against a bus
            ' type's row and column counts.
            Me.columnbusmap_Row = New Global.System.Data.DataColumn("busmap_Row", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusmap_Row)
            Me.columnbusmap_Col = New Global.System.Data.DataColumn("busmap_Col", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusmap_Col)
            Me.columnbusmap_Name = New Global.System.Data.DataColumn("busmap_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbusmap_Name)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with all columns DBNull.
        ''' </summary>
        Public Function NewistBusMapRow() As istBusMapRow
            Return CType(Me.NewRow,istBusMapRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBusMapRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBusMapRow)
        End Function
        
        ''' <summary>
        ''' Typed RowChanged follows the base event when subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istBusMapRowChangedEvent) Is Nothing) Then
                RaiseEvent istBusMapRowChanged(Me, New istBusMapRowChangeEvent(CType(e.Row,istBusMapRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istBusMapRowChangingEvent) Is Nothing) Then
                RaiseEvent istBusMapRowChanging(Me, New istBusMapRowChangeEvent(CType(e.Row,istBusMapRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istBusMapRowDeletedEvent) Is Nothing) Then
                RaiseEvent istBusMapRowDeleted(Me, New istBusMapRowChangeEvent(CType(e.Row,istBusMapRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the map row is marked deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istBusMapRowDeletingEvent) Is Nothing) Then
                RaiseEvent istBusMapRowDeleting(Me, New istBusMapRowChangeEvent(CType(e.Row,istBusMapRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the map row immediately rather than marking it.
        ''' </summary>
        Public Sub RemoveistBusMapRow(ByVal row As istBusMapRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusMapRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner reference for the accessors.
        ''' </summary>
        Private tableistBusMap As istBusMapDataTable
        
        ''' <summary>
        ''' Caches the owning istBusMapDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBusMap = CType(Me.Table,istBusMapDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException when busmap_UniId is DBNull.
        ''' </summary>
        Public Property busmap_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusMap.busmap_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusMap.busmap_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading an unset row number throws. Isbusmap_RowNull guards the read.
        ''' </summary>
        Public Property busmap_Row() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusMap.busmap_RowColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusMap.busmap_RowColumn) = value
            End Set
        End Property
        
        Public Property busmap_Col() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusMap.busmap_ColColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusMap.busmap_ColColumn) = value
            End Set
        End Property
        
        Public Property busmap_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBusMap.busmap_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusMap.busmap_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when busmap_UniId is DBNull.
        ''' </summary>
        Public Function Isbusmap_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBusMap.busmap_UniIdColumn)
        End Function
        
        Public Sub Setbusmap_UniIdNull()
            Me(Me.tableistBusMap.busmap_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbusmap_RowNull() As Boolean
            Return Me.IsNull(Me.tableistBusMap.busmap_RowColumn)
        End Function
        
        Public Sub Setbusmap_RowNull()
            Me(Me.tableistBusMap.busmap_RowColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbusmap_ColNull() As Boolean
            Return Me.IsNull(Me.tableistBusMap.busmap_ColColumn)
        End Function
        
        Public Sub Setbusmap_ColNull()
            Me(Me.tableistBusMap.busmap_ColColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbusmap_NameNull() As Boolean
            Return Me.IsNull(Me.tableistBusMap.busmap_NameColumn)
        End Function
        
        ''' <summary>
        ''' Sets busmap_Name back to DBNull.
        ''' </summary>
        Public Sub Setbusmap_NameNull()
            Me(Me.tableistBusMap.busmap_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusMapRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The map row carried by the event.
        ''' </summary>
        Private eventRow As istBusMapRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action the table reported.
        ''' </summary>
        Public Sub New(ByVal row As istBusMapRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istBusMapRow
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
        Partial Public Class istBusMapUpperDataTable
    End Class

    Partial Public Class istBusMapUpperRow
    End Class

    Partial Public Class istSeatDataTable
        ''' <summary>
        ''' Returns the i-th seat row. An index of Count or more throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istSeatRow
            Get
                Return CType(Me.Rows(index),istSeatRow)
            End Get
        End Property
        ''' <summary>
        ''' With constraints on, adding a seat whose seat_UniId already exists throws
        ''' ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistSeatRow(ByVal row As istSeatRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Finds a seat by its primary key. FindByseat_UniId(-2) returns the second seat row
        ''' created in memory, or Nothing if no row has that key.
        ''' </summary>
        Public Function FindByseat_UniId(ByVal seat_UniId As Integer) As istSeatRow
            ' The one-element array matches the single-column primary key set in InitClass.
            Return CType(Me.Rows.Find(New Object() {seat_UniId}),istSeatRow)
        End Function
        ''' <summary>
        ''' Enumerates Rows directly, deleted rows included.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The clone keeps the negative auto-increment key settings and no rows.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istSeatDataTable = CType(MyBase.Clone,istSeatDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istSeatDataTable
        End Function
        ''' <summary>
        ''' Binds the seven seat columns by name after a clone or schema change.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnseat_UniId = MyBase.Columns("seat_UniId")
            Me.columnseat_SysActive = MyBase.Columns("seat_SysActive")
            Me.columnseat_respass_UniId = MyBase.Columns("seat_respass_UniId")
            Me.columnseat_busmap_UniId = MyBase.Columns("seat_busmap_UniId")
            Me.columnseat_headcont_UniId = MyBase.Columns("seat_headcont_UniId")
            Me.columnseat_transcont_UniId = MyBase.Columns("seat_transcont_UniId")
            Me.columnseat_transstage_UniId = MyBase.Columns("seat_transstage_UniId")
        End Sub
        ''' <summary>
        ''' Builds seven columns and makes seat_UniId a non-null primary key numbered downward from
        ''' -1.
        ''' </summary>
        Private Sub InitClass()
            ' seat_UniId is the only column with a key or null rule. The other six accept DBNull.
            Me.columnseat_UniId = New Global.System.Data.DataColumn("seat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_UniId)
            ' seat_SysActive is Boolean, like bustype_SysActive.
            Me.columnseat_SysActive = New Global.System.Data.DataColumn("seat_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_SysActive)
            ' The seat_..._UniId columns are plain Integers. No relation checks them against any
            ' other table of this set.
            Me.columnseat_respass_UniId = New Global.System.Data.DataColumn("seat_respass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_respass_UniId)
            Me.columnseat_busmap_UniId = New Global.System.Data.DataColumn("seat_busmap_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_busmap_UniId)
            Me.columnseat_headcont_UniId = New Global.System.Data.DataColumn("seat_headcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_headcont_UniId)
            Me.columnseat_transcont_UniId = New Global.System.Data.DataColumn("seat_transcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_transcont_UniId)
            Me.columnseat_transstage_UniId = New Global.System.Data.DataColumn("seat_transstage_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_transstage_UniId)
            ' The True argument makes this constraint the primary key, which FindByseat_UniId
            ' depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnseat_UniId}, true))
            ' The key may never be DBNull. Assigning DBNull throws NoNullAllowedException.
            Me.columnseat_UniId.AllowDBNull = false
            Me.columnseat_UniId.Unique = true
            ' Auto-numbering fills the key for each new row, so callers do not need to set it.
            Me.columnseat_UniId.AutoIncrement = true
            ' Starting at -1 keeps keys of seats made in memory below zero.
            Me.columnseat_UniId.AutoIncrementSeed = -1
            ' With step -1 the keys run -1, -2, -3 for the first three new rows, so they never
            ' collide with zero or positive keys.
            Me.columnseat_UniId.AutoIncrementStep = -1
        End Sub
        ''' <summary>
        ''' The new row arrives with its negative key already assigned. The other columns are
        ''' DBNull.
        ''' </summary>
        Public Function NewistSeatRow() As istSeatRow
            Return CType(Me.NewRow,istSeatRow)
        End Function
        ''' <summary>
        ''' Called by NewRow, so every seat row is an istSeatRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istSeatRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istSeatRow)
        End Function
        ''' <summary>
        ''' The typed event follows the base RowChanged when it has handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istSeatRowChangedEvent) Is Nothing) Then
                RaiseEvent istSeatRowChanged(Me, New istSeatRowChangeEvent(CType(e.Row,istSeatRow), e.Action))
            End If
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istSeatRowChangingEvent) Is Nothing) Then
                RaiseEvent istSeatRowChanging(Me, New istSeatRowChangeEvent(CType(e.Row,istSeatRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' After deletion only the Original version of the seat row can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istSeatRowDeletedEvent) Is Nothing) Then
                RaiseEvent istSeatRowDeleted(Me, New istSeatRowChangeEvent(CType(e.Row,istSeatRow), e.Action))
            End If
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istSeatRowDeletingEvent) Is Nothing) Then
                RaiseEvent istSeatRowDeleting(Me, New istSeatRowChangeEvent(CType(e.Row,istSeatRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the seat row immediately. The key then becomes free again.
        ''' </summary>
        Public Sub RemoveistSeatRow(ByVal row As istSeatRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSeatRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table used by every seat accessor.
        ''' </summary>
        Private tableistSeat As istSeatDataTable
        
        ''' <summary>
        ''' Caches Me.Table as istSeatDataTable for the accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistSeat = CType(Me.Table,istSeatDataTable)
        End Sub
        
        ''' <summary>
        ''' This accessor has no DBNull handling, because the key column rejects DBNull.
        ''' </summary>
        Public Property seat_UniId() As Integer
            Get
                ' Always an Integer, negative for seats created in memory.
                Return CType(Me(Me.tableistSeat.seat_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistSeat.seat_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull flag throws StrongTypingException instead of reading as False.
        ''' </summary>
        Public Property seat_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws when the linked id is DBNull. Isseat_respass_UniIdNull tests that first.
        ''' </summary>
        Public Property seat_respass_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_respass_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_respass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property seat_busmap_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_busmap_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_busmap_UniIdColumn) = value
            End Set
        End Property
        
        Public Property seat_headcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_headcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_headcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property seat_transcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_transcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_transcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property seat_transstage_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_transstage_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_transstage_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no null check for seat_UniId, since that column cannot be DBNull.
        ''' </summary>
        Public Function Isseat_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Clears the SysActive flag to DBNull, which the column allows.
        ''' </summary>
        Public Sub Setseat_SysActiveNull()
            Me(Me.tableistSeat.seat_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_respass_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_respass_UniIdColumn)
        End Function
        
        Public Sub Setseat_respass_UniIdNull()
            Me(Me.tableistSeat.seat_respass_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_busmap_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_busmap_UniIdColumn)
        End Function
        
        Public Sub Setseat_busmap_UniIdNull()
            Me(Me.tableistSeat.seat_busmap_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_headcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_headcont_UniIdColumn)
        End Function
        
        Public Sub Setseat_headcont_UniIdNull()
            Me(Me.tableistSeat.seat_headcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_transcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_transcont_UniIdColumn)
        End Function
        
        Public Sub Setseat_transcont_UniIdNull()
            Me(Me.tableistSeat.seat_transcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_transstage_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_transstage_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears seat_transstage_UniId. Constraints are unaffected, because the column allows
        ''' DBNull.
        ''' </summary>
        Public Sub Setseat_transstage_UniIdNull()
            Me(Me.tableistSeat.seat_transstage_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
        '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSeatRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The seat row carried by the event.
        ''' </summary>
        Private eventRow As istSeatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the seat row and its action as given by the table.
        ''' </summary>
        Public Sub New(ByVal row As istSeatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istSeatRow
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
        Partial Public Class BusSeatPrintDataTable
        ''' <summary>
        ''' Base RowChanging handlers run first, and the typed event follows only when subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BusSeatPrintRowChangingEvent) Is Nothing) Then
                RaiseEvent BusSeatPrintRowChanging(Me, New BusSeatPrintRowChangeEvent(CType(e.Row,BusSeatPrintRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Raised after the print row is marked deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BusSeatPrintRowDeletedEvent) Is Nothing) Then
                RaiseEvent BusSeatPrintRowDeleted(Me, New BusSeatPrintRowChangeEvent(CType(e.Row,BusSeatPrintRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Raised before the print row is marked deleted, while its values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BusSeatPrintRowDeletingEvent) Is Nothing) Then
                RaiseEvent BusSeatPrintRowDeleting(Me, New BusSeatPrintRowChangeEvent(CType(e.Row,BusSeatPrintRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the print row outright.
        ''' </summary>
        Public Sub RemoveBusSeatPrintRow(ByVal row As BusSeatPrintRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class BusSeatPrintRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner reference for the row accessor.
        ''' </summary>
        Private tableBusSeatPrint As BusSeatPrintDataTable
        
        ''' <summary>
        ''' Caches the owning BusSeatPrintDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBusSeatPrint = CType(Me.Table,BusSeatPrintDataTable)
        End Sub
        
        ''' <summary>
        ''' The single text value of a print row, stored in the column named row.
        ''' </summary>
        Public Property row() As String
            Get
                Try 
                    ' A DBNull value fails the String cast and is rethrown as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableBusSeatPrint.rowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusSeatPrint.rowColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the row column is DBNull.
        ''' </summary>
        Public Function IsrowNull() As Boolean
            Return Me.IsNull(Me.tableBusSeatPrint.rowColumn)
        End Function
        
        ''' <summary>
        ''' Clears the text back to DBNull.
        ''' </summary>
        Public Sub SetrowNull()
            Me(Me.tableBusSeatPrint.rowColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
        '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class BusSeatPrintRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The print row the event refers to.
        ''' </summary>
        Private eventRow As BusSeatPrintRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the row and action given by the table.
        ''' </summary>
        Public Sub New(ByVal row As BusSeatPrintRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As BusSeatPrintRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class BusSeatUpperPrintDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The only column field of this table.
        ''' </summary>
        Private columnrow As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table BusSeatUpperPrint and creates its single column.
        ''' </summary>
        Friend Sub New()
            MyBase.New("BusSeatUpperPrint")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. columnrow stays Nothing until InitVars finds the row column.
        ''' </summary>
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
        
        ''' <summary>
        ''' Number of text rows held, deleted-but-unaccepted ones included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for the row column that BusSeatUpperPrintRow.row indexes.
        ''' </summary>
        Friend ReadOnly Property rowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the i-th text row as BusSeatUpperPrintRow, in insertion order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As BusSeatUpperPrintRow
            Get
                Return CType(Me.Rows(index),BusSeatUpperPrintRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each event hands handlers a BusSeatUpperPrintRow along with the action.
        ''' </summary>
        Public Event BusSeatUpperPrintRowDeleting As BusSeatUpperPrintRowChangeEventHandler
        
        Public Event BusSeatUpperPrintRowDeleted As BusSeatUpperPrintRowChangeEventHandler
        
        Public Event BusSeatUpperPrintRowChanging As BusSeatUpperPrintRowChangeEventHandler
        
        Public Event BusSeatUpperPrintRowChanged As BusSeatUpperPrintRowChangeEventHandler
        
        ''' <summary>
        ''' Rows keep the order they are added in, since the table has no key or sort.
        ''' </summary>
        Public Overloads Sub AddBusSeatUpperPrintRow(ByVal row As BusSeatUpperPrintRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Walks the text rows in Rows order.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the one-column schema, not the text rows.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BusSeatUpperPrintDataTable = CType(MyBase.Clone,BusSeatUpperPrintDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base cloning create a BusSeatUpperPrintDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BusSeatUpperPrintDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the row column by name, leaving Nothing if it is absent.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnrow = MyBase.Columns("row")
        End Sub
        
        ''' <summary>
        ''' Builds the table's only column.
        ''' </summary>
        Private Sub InitClass()
            ' A nullable String column written as an XML element named row.
            Me.columnrow = New Global.System.Data.DataColumn("row", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrow)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose text is DBNull until it is set.
        ''' </summary>
        Public Function NewBusSeatUpperPrintRow() As BusSeatUpperPrintRow
            Return CType(Me.NewRow,BusSeatUpperPrintRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow so that every row is a BusSeatUpperPrintRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BusSeatUpperPrintRow(builder)
        End Function
        
        ''' <summary>
        ''' Used by the base table for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BusSeatUpperPrintRow)
        End Function
        
        ''' <summary>
        ''' The typed event follows the base RowChanged when handled.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BusSeatUpperPrintRowChangedEvent) Is Nothing) Then
                RaiseEvent BusSeatUpperPrintRowChanged(Me, New BusSeatUpperPrintRowChangeEvent(CType(e.Row,BusSeatUpperPrintRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change to a text row is committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BusSeatUpperPrintRowChangingEvent) Is Nothing) Then
                RaiseEvent BusSeatUpperPrintRowChanging(Me, New BusSeatUpperPrintRowChangeEvent(CType(e.Row,BusSeatUpperPrintRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is marked deleted when this fires.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BusSeatUpperPrintRowDeletedEvent) Is Nothing) Then
                RaiseEvent BusSeatUpperPrintRowDeleted(Me, New BusSeatUpperPrintRowChangeEvent(CType(e.Row,BusSeatUpperPrintRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row's text can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BusSeatUpperPrintRowDeletingEvent) Is Nothing) Then
                RaiseEvent BusSeatUpperPrintRowDeleting(Me, New BusSeatUpperPrintRowChangeEvent(CType(e.Row,BusSeatUpperPrintRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the text row at once rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveBusSeatUpperPrintRow(ByVal row As BusSeatUpperPrintRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class BusSeatUpperPrintRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner reference for the accessor.
        ''' </summary>
        Private tableBusSeatUpperPrint As BusSeatUpperPrintDataTable
        
        ''' <summary>
        ''' Caches the owning BusSeatUpperPrintDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBusSeatUpperPrint = CType(Me.Table,BusSeatUpperPrintDataTable)
        End Sub
        
        ''' <summary>
        ''' Gets or sets the row's single text value.
        ''' </summary>
        Public Property row() As String
            Get
                Try 
                    ' Throws StrongTypingException if the text is DBNull. IsrowNull tests that
                    ' first.
                    Return CType(Me(Me.tableBusSeatUpperPrint.rowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBusSeatUpperPrint.rowColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for DBNull, the state of a newly created row.
        ''' </summary>
        Public Function IsrowNull() As Boolean
            Return Me.IsNull(Me.tableBusSeatUpperPrint.rowColumn)
        End Function
        
        ''' <summary>
        ''' Resets the text to DBNull.
        ''' </summary>
        Public Sub SetrowNull()
            Me(Me.tableBusSeatUpperPrint.rowColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class BusSeatUpperPrintRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The upper print row carried by the event.
        ''' </summary>
        Private eventRow As BusSeatUpperPrintRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action from the table's On... override.
        ''' </summary>
        Public Sub New(ByVal row As BusSeatUpperPrintRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row object the table reported.
        ''' </summary>
        Public ReadOnly Property Row() As BusSeatUpperPrintRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action the table reported, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    End Class
