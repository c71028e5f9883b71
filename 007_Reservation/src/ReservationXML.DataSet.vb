Partial Public Class ReservationXML
    ''' <summary>
    ''' The six typed table fields cache the tables held in Me.Tables, so the public properties can
    ''' return them without a lookup by name. InitClass fills them during construction. InitVars
    ''' refreshes them after Clone and after a table removal, and a field holds Nothing once its
    ''' table has left the collection.
    ''' </summary>
    Private tableistReservation As istReservationDataTable
    Private tableistReservationDetail As istReservationDetailDataTable
    Private tableistReservationDetailCont As istReservationDetailContDataTable
    Private tableistReservationPassenger As istReservationPassengerDataTable
    Private tableistReservationTurn As istReservationTurnDataTable
    Private tableistReservationPassengerTurn As istReservationPassengerTurnDataTable

    ''' <summary>
    ''' Construction order matters. MyBase.New first builds an empty DataSet, then InitClass sets
    ''' the set-wide options and adds the six tables. The schema handlers are attached only after
    ''' that, so the Tables.Add calls made inside InitClass never reach SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
        ' One delegate instance serves both the Tables and the Relations collections, so both
        ' share one reaction: SchemaChanged ignores every action except a removal.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' From here on, removing a table from Tables or a relation from Relations calls
        ' SchemaChanged. SchemaChanged re-runs InitVars, so no cached field keeps pointing at a
        ' table that has left the set.
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Browsable(False) keeps the table out of property grids. Content visibility makes design-time
    ''' serialization write the table's contents rather than replace the reference. The getter only
    ''' returns the cached field.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservation() As istReservationDataTable
        Get
            ' Returns the cached field that InitVars resets. After the table named
            ' "istReservation" is removed from Tables this yields Nothing, so code that can run
            ' after schema edits should test for it.
            Return Me.tableistReservation
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationDetail() As istReservationDetailDataTable
        Get
            ' Returns the second table added by InitClass, at Tables index 1. It yields Nothing
            ' once a table of that name has been removed, because SchemaChanged re-reads the
            ' field.
            Return Me.tableistReservationDetail
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationDetailCont() As istReservationDetailContDataTable
        Get
            ' Third table in construction order, at Tables index 2. It becomes Nothing after its
            ' removal from the set.
            Return Me.tableistReservationDetailCont
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationPassenger() As istReservationPassengerDataTable
        Get
            ' Fourth table in construction order, at Tables index 3. It becomes Nothing after its
            ' removal from the set.
            Return Me.tableistReservationPassenger
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationTurn() As istReservationTurnDataTable
        Get
            ' Fifth table in construction order, at Tables index 4. It becomes Nothing after its
            ' removal from the set.
            Return Me.tableistReservationTurn
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationPassengerTurn() As istReservationPassengerTurnDataTable
        Get
            ' Last table added by InitClass, at Tables index 5. It becomes Nothing after its
            ' removal from the set.
            Return Me.tableistReservationPassengerTurn
        End Get
    End Property

    ''' <summary>
    ''' Clone copies the schema into a new ReservationXML, then re-binds the new instance's typed
    ''' fields through InitVars. The tables inside the clone may not be the objects its own
    ''' constructor first stored in those fields.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast succeeds because the base Clone creates an instance of the runtime type, which
        ' here is ReservationXML.
        Dim cln As ReservationXML = CType(MyBase.Clone,ReservationXML)
        ' Without this step, cln.istReservation and the other five properties could return tables
        ' that are no longer in cln.Tables.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-binds each cached table field by looking its table up by name in Me.Tables, then lets
    ''' each table it finds re-bind its own column fields. It runs after Clone and after every
    ''' removal reported to SchemaChanged. The names used here must equal the names each table
    ''' passes to MyBase.New, or the lookup yields Nothing.
    ''' </summary>
    Friend Sub InitVars()
        ' If the name lookup finds nothing it returns Nothing, CType passes Nothing through, and
        ' the guard below skips the nested InitVars. A table under this name that is not an
        ' istReservationDataTable would make CType raise InvalidCastException instead.
        Me.tableistReservation = CType(Me.Tables("istReservation"),istReservationDataTable)
        ' The Nothing check is required because a table that has been removed has no columns to
        ' refresh here.
        If (Not (Me.tableistReservation) Is Nothing) Then
            Me.tableistReservation.InitVars
        End If
        ' The same pattern repeats for the other five tables. A missing one leaves only its own
        ' field Nothing and does not affect the rest.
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
        Me.tableistReservationTurn = CType(Me.Tables("istReservationTurn"),istReservationTurnDataTable)
        If (Not (Me.tableistReservationTurn) Is Nothing) Then
            Me.tableistReservationTurn.InitVars
        End If
        Me.tableistReservationPassengerTurn = CType(Me.Tables("istReservationPassengerTurn"),istReservationPassengerTurnDataTable)
        If (Not (Me.tableistReservationPassengerTurn) Is Nothing) Then
            Me.tableistReservationPassengerTurn.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the set-wide options and creates the six typed tables, running once from the
    ''' constructor. The order of the Tables.Add calls fixes each table's index, from 0 for
    ''' istReservation to 5 for istReservationPassengerTurn.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written to XML or read back
        ' from it.
        Me.DataSetName = "ReservationXML"
        Me.Prefix = ""
        ' The namespace is applied to the XML the set writes. Tables inherit it unless their own
        ' Namespace is set, as the copy constructors below do when the source table differs.
        Me.Namespace = "http://www.tempuri.org/ReservationXML.xsd"
        ' The Hungarian culture governs string comparison and sorting inside the set, including
        ' Select filters and sorted views. It applies to every table that does not set its own
        ' Locale.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With CaseSensitive False, string comparisons in filters and sorts ignore case, so a
        ' filter on "ABC" also matches a row holding "abc".
        Me.CaseSensitive = false
        ' With EnforceConstraints True, constraints are checked as rows change, and a violation
        ' throws at that moment rather than later when checking is switched back on.
        Me.EnforceConstraints = true
        ' The field is assigned before Tables.Add, so it already refers to the same object that
        ' ends up in the collection.
        Me.tableistReservation = New istReservationDataTable
        Me.Tables.Add(Me.tableistReservation)
        Me.tableistReservationDetail = New istReservationDetailDataTable
        Me.Tables.Add(Me.tableistReservationDetail)
        Me.tableistReservationDetailCont = New istReservationDetailContDataTable
        Me.Tables.Add(Me.tableistReservationDetailCont)
        Me.tableistReservationPassenger = New istReservationPassengerDataTable
        Me.Tables.Add(Me.tableistReservationPassenger)
        Me.tableistReservationTurn = New istReservationTurnDataTable
        Me.Tables.Add(Me.tableistReservationTurn)
        Me.tableistReservationPassengerTurn = New istReservationPassengerTurnDataTable
        ' istReservationPassengerTurn is added last, so it sits at Tables index 5.
        Me.Tables.Add(Me.tableistReservationPassengerTurn)
    End Sub

    ''' <summary>
    ''' Handles change notifications from both Tables and Relations. Only removals matter here,
    ''' because only a removal can leave a cached field pointing at a table that is no longer in the
    ''' set.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Add and Refresh actions leave the fields as they are. After a Remove, InitVars re-reads
        ' all six names, so the removed table's field becomes Nothing while the others keep their
        ' tables.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    Partial Public Class istReservationDataTable
        ''' <summary>
        ''' The column fields cache the DataColumn objects, so code reading rows can index by column
        ''' object instead of looking the column up by name on every access. The Friend properties
        ''' below expose these fields.
        ''' </summary>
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
        Private columnres_StornoDate As Global.System.Data.DataColumn
        Private columnres_RowState As Global.System.Data.DataColumn
        Private columnres_UniId As Global.System.Data.DataColumn
        Private columnres_TechId As Global.System.Data.DataColumn
        Private columnres_SysActive As Global.System.Data.DataColumn
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        Private columnres_user_TechId As Global.System.Data.DataColumn
        Private columnres_office_TechId As Global.System.Data.DataColumn
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Builds the table under the fixed name "istReservation", the key ReservationXML.InitVars
        ''' uses to find it again.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservation")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Builds a table that takes its settings from another table. CaseSensitive, Locale and
        ''' Namespace are copied only where the source differs from its own DataSet, while Prefix,
        ''' MinimumCapacity and DisplayExpression are always copied. The source must belong to a
        ''' DataSet, because table.DataSet is read without a Nothing check, and no columns are
        ''' copied.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Copying only on a difference keeps the new table following its set's default
            ' whenever the source did too, so a later change to that set-wide value still reaches
            ' it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. With the source table and its set both on
            ' "hu-HU" the names match and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' These three properties are taken from the source table without comparing them to any
            ' set-wide value.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        ''' <summary>
        ''' Count forwards Rows.Count, which includes rows marked Deleted until their changes are
        ''' accepted. Browsable(False) hides it from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The Friend column accessors give code in the same assembly a direct DataColumn handle
        ''' for indexing rows. Each returns its cached field, which is Nothing if no column was
        ''' bound.
        ''' </summary>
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
        ''' <summary>
        ''' Typed row notifications for this table, declared with the row-specific handler delegate.
        ''' VB also creates a hidden delegate field for each event, named after the event with the
        ''' suffix Event.
        ''' </summary>
        Public Event istReservationRowDeleting As istReservationRowChangeEventHandler
        Public Event istReservationRowDeleted As istReservationRowChangeEventHandler
        Public Event istReservationRowChanging As istReservationRowChangeEventHandler
        Public Event istReservationRowChanged As istReservationRowChangeEventHandler
    End Class

    Partial Public Class istReservationRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The 35 column fields of istReservationDetail. InitClass sets them when the table is
        ''' built and InitVars re-binds them after Clone, and the row class reads values only
        ''' through these cached columns.
        ''' </summary>
        Private columnresdet_UniId As Global.System.Data.DataColumn
        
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
        
        Private columnresdet_supplycurr_UniId As Global.System.Data.DataColumn
        
        Private columnresdet_ForeignName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' resdet_RowState is an Integer column, whereas the RowState columns of the other tables
        ''' in this set are String columns. Code that compares these values across tables has to
        ''' convert between the two.
        ''' </summary>
        Private columnresdet_RowState As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' resdet_SysActive is a String column, not a Boolean like resdet_Invoiceable or
        ''' resdet_Insured.
        ''' </summary>
        Private columnresdet_SysActive As Global.System.Data.DataColumn
        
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
        
        ''' <summary>
        ''' Creates the table as "istReservationDetail" and builds its 35 columns through InitClass.
        ''' The name must stay equal to the lookup key in ReservationXML.InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservationDetail")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies inherited settings only where the source table overrides its set, and the source
        ''' must belong to a DataSet. This path does not call InitClass, so a table built this way
        ''' starts with no columns, and its column fields stay Nothing until InitVars runs after
        ''' columns exist.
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
        ''' Forwards to Rows.Count, which includes rows in Deleted state until their changes are
        ''' accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached resdet_UniId column. Like every accessor here, it is Friend so the
        ''' row class and other code in the assembly can index rows by column object.
        ''' </summary>
        Friend ReadOnly Property resdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_UniId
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
        
        Friend ReadOnly Property resdet_supplycurr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_supplycurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resdet_ForeignNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_ForeignName
            End Get
        End Property
        
        Friend ReadOnly Property resdet_RowStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_RowState
            End Get
        End Property
        
        Friend ReadOnly Property resdet_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_SysActive
            End Get
        End Property
        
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
        
        ''' <summary>
        ''' Indexes Rows and casts the result to the typed row. An index outside 0 to Count − 1
        ''' fails in Rows before the cast is reached. The cast holds for rows this table creates,
        ''' because NewRowFromBuilder builds them as istReservationDetailRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationDetailRow
            Get
                Return CType(Me.Rows(index),istReservationDetailRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below after the base
        ''' notification, each carrying the row already cast to istReservationDetailRow.
        ''' </summary>
        Public Event istReservationDetailRowDeleting As istReservationDetailRowChangeEventHandler
        
        Public Event istReservationDetailRowDeleted As istReservationDetailRowChangeEventHandler
        
        Public Event istReservationDetailRowChanging As istReservationDetailRowChangeEventHandler
        
        Public Event istReservationDetailRowChanged As istReservationDetailRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table's NewistReservationDetailRow and must not
        ''' be in Rows yet. Rows.Add rejects a row that belongs to another table or was already
        ''' added.
        ''' </summary>
        Public Overloads Sub AddistReservationDetailRow(ByVal row As istReservationDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerating the table yields its DataRow objects in Rows order, rows marked Deleted
        ''' included. Reading the current values of such a row throws, so a For Each loop should
        ''' check RowState first.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clone produces an empty table with the same schema, then InitVars re-binds the 35 column
        ''' fields by name. The base copy may rebuild the columns, which would leave the
        ''' constructor's fields pointing at columns the clone does not hold.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationDetailDataTable = CType(MyBase.Clone,istReservationDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy build their new table through this method. Returning the typed
        ''' class here is what lets the cast in Clone succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationDetailDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads each column field from Columns by name. A name that is not present leaves its
        ''' field Nothing, and any row accessor using that column then fails. It must run whenever
        ''' the column objects are replaced, which Clone does after the base copy.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnresdet_UniId = MyBase.Columns("resdet_UniId")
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
            Me.columnresdet_supplycurr_UniId = MyBase.Columns("resdet_supplycurr_UniId")
            Me.columnresdet_ForeignName = MyBase.Columns("resdet_ForeignName")
            Me.columnresdet_RowState = MyBase.Columns("resdet_RowState")
            Me.columnresdet_SysActive = MyBase.Columns("resdet_SysActive")
            Me.columnresdet_res_TechId = MyBase.Columns("resdet_res_TechId")
            Me.columnresdet_progserv_UniId = MyBase.Columns("resdet_progserv_UniId")
            Me.columnresdet_accom_UniId = MyBase.Columns("resdet_accom_UniId")
            Me.columnresdet_transgroup_UniId = MyBase.Columns("resdet_transgroup_UniId")
            Me.columnresdet_client_TechId = MyBase.Columns("resdet_client_TechId")
            Me.columnresdet_unittype_UniId = MyBase.Columns("resdet_unittype_UniId")
            Me.columnresdet_realizeservice_TechId = MyBase.Columns("resdet_realizeservice_TechId")
            Me.columnresdet_Name = MyBase.Columns("resdet_Name")
            Me.columnresdet_PriceGross = MyBase.Columns("resdet_PriceGross")
            ' resdet_Margin is the last column, at ordinal 34 in InitClass order.
            Me.columnresdet_Margin = MyBase.Columns("resdet_Margin")
        End Sub
        
        ''' <summary>
        ''' Creates the 35 columns in a fixed order, so ordinals run from 0 for resdet_UniId to 34
        ''' for resdet_Margin, and written XML lists the elements in that order. Every column is
        ''' stored rather than computed, since the expression argument is Nothing.
        ''' MappingType.Element writes each value as a child element of the row.
        ''' </summary>
        Private Sub InitClass()
            ' The constructor arguments are name, type, expression and mapping. Because of
            ' GetType(Integer), a value assigned later is converted to Integer or rejected.
            Me.columnresdet_UniId = New Global.System.Data.DataColumn("resdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_UniId)
            Me.columnresdet_PriceVAT = New Global.System.Data.DataColumn("resdet_PriceVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceVAT)
            Me.columnresdet_Brokerage = New Global.System.Data.DataColumn("resdet_Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Brokerage)
            Me.columnresdet_Discount = New Global.System.Data.DataColumn("resdet_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Discount)
            Me.columnresdet_Person = New Global.System.Data.DataColumn("resdet_Person", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Person)
            Me.columnresdet_Amount = New Global.System.Data.DataColumn("resdet_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Amount)
            Me.columnresdet_PriceSum = New Global.System.Data.DataColumn("resdet_PriceSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceSum)
            Me.columnresdet_DateFrom = New Global.System.Data.DataColumn("resdet_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateFrom)
            Me.columnresdet_DateTo = New Global.System.Data.DataColumn("resdet_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateTo)
            Me.columnresdet_supply_UniId = New Global.System.Data.DataColumn("resdet_supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_supply_UniId)
            Me.columnresdet_DiscountPercent = New Global.System.Data.DataColumn("resdet_DiscountPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DiscountPercent)
            ' The Percent columns are Decimal while their Bit companions are Boolean. Nothing in
            ' this table ties a Bit value to its Percent value.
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
            Me.columnresdet_supplycurr_UniId = New Global.System.Data.DataColumn("resdet_supplycurr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_supplycurr_UniId)
            Me.columnresdet_ForeignName = New Global.System.Data.DataColumn("resdet_ForeignName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_ForeignName)
            ' Declared as Integer, unlike the String RowState columns of the other tables in the
            ' set.
            Me.columnresdet_RowState = New Global.System.Data.DataColumn("resdet_RowState", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_RowState)
            ' String column, compared under the set's Hungarian culture and without regard to case
            ' in filters.
            Me.columnresdet_SysActive = New Global.System.Data.DataColumn("resdet_SysActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_SysActive)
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
            Me.columnresdet_PriceGross = New Global.System.Data.DataColumn("resdet_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceGross)
            Me.columnresdet_Margin = New Global.System.Data.DataColumn("resdet_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Margin)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row holding DBNull in every column, since no column in InitClass sets
        ''' a DefaultValue. It joins the table only through AddistReservationDetailRow or Rows.Add,
        ''' and no row events fire for it before then.
        ''' </summary>
        Public Function NewistReservationDetailRow() As istReservationDetailRow
            Return CType(Me.NewRow,istReservationDetailRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this method, so every row this table creates is an
        ''' istReservationDetailRow. The casts in Item and in the event overrides depend on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationDetailRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it builds typed row arrays, for example
        ''' for the results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationDetailRow)
        End Function
        
        ''' <summary>
        ''' Lets the base table raise its untyped RowChanged first, then raises the typed event with
        ''' the row cast to istReservationDetailRow and the same DataRowAction.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Tests the hidden delegate field VB keeps for the event, so no event argument object
            ' is created when nobody has subscribed.
            If (Not (Me.istReservationDetailRowChangedEvent) Is Nothing) Then
                RaiseEvent istReservationDetailRowChanged(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed, with the base notification going out first. An
        ''' exception thrown by a handler of the typed Changing event propagates to the code making
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationDetailRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationDetailRowChanging(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been marked deleted. A handler cannot read its current values
        ''' any more, because a deleted row has no current version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationDetailRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationDetailRowDeleted(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationDetailRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationDetailRowDeleting(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. Calling Delete on the row, by
        ''' contrast, only marks it Deleted and keeps it until changes are accepted.
        ''' </summary>
        Public Sub RemoveistReservationDetailRow(ByVal row As istReservationDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class istReservationDetailRow
        ''' <summary>
        ''' Only the table builds these rows, through NewRowFromBuilder. The constructor caches the
        ''' owning table as its typed class so the properties can reach the column fields.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because the table that passes its builder here is an
            ' istReservationDetailDataTable.
            Me.tableistReservationDetail = CType(Me.Table,istReservationDetailDataTable)
        End Sub
        ''' <summary>
        ''' Reads resdet_UniId with no null guard. When the column holds DBNull the cast raises
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original as
        ''' inner exception. Unlike the guarded properties below, a null here never becomes 0.
        ''' </summary>
        Public Property resdet_UniId() As Integer
            Get
                ' CType unboxes a stored Integer directly, and fails on DBNull, which is the case
                ' the Catch turns into StrongTypingException.
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer converts the value to the column's Integer type.
                ' For a row attached to the table, the write goes through the change notifications
                ' handled by OnRowChanging and OnRowChanged.
                Me(Me.tableistReservationDetail.resdet_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' String property without a null guard. DBNull throws StrongTypingException, so a stored
        ''' empty string can be read but a missing value cannot.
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
                Me(Me.tableistReservationDetail.resdet_SysActiveColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Like resdet_UniId, it throws StrongTypingException on DBNull rather than returning 0.
        ''' </summary>
        Public Property resdet_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_res_TechIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded read: DBNull returns 0 before any cast, so a null and a stored 0 read the same.
        ''' A null column and one storing 0 both give 0, while one storing 17 gives 17. Callers that
        ''' need to tell null from 0 must test IsNull on the column.
        ''' </summary>
        Public Property resdet_progserv_UniId() As Integer
            Get
                ' Returning early keeps DBNull away from the Try block, so the Catch can be
                ' reached only if a stored value cannot be cast to Integer.
                If Me.IsNull(Me.tableistReservationDetail.resdet_progserv_UniIdColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same zero-on-null rule as resdet_progserv_UniId: an unset accommodation id reads 0.
        ''' </summary>
        Public Property resdet_accom_UniId() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetail.resdet_accom_UniIdColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Zero-on-null: an unset transgroup id reads 0.
        ''' </summary>
        Public Property resdet_transgroup_UniId() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Zero-on-null: an unset client id reads 0, indistinguishable from a stored 0.
        ''' </summary>
        Public Property resdet_client_TechId() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetail.resdet_client_TechIdColumn) Then Return 0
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
        ''' <summary>
        ''' Zero-on-null: an unset unittype id reads 0.
        ''' </summary>
        Public Property resdet_unittype_UniId() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetail.resdet_unittype_UniIdColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Zero-on-null: an unset realizeservice id reads 0.
        ''' </summary>
        Public Property resdet_realizeservice_TechId() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Unguarded String read. DBNull raises StrongTypingException instead of yielding Nothing
        ''' or an empty string.
        ''' </summary>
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
        ''' <summary>
        ''' Decimal read with the zero-on-null rule, so a row without a gross price adds 0 to any
        ''' sum built from this property. For example, rows holding 100.50, DBNull and 20 sum to
        ''' 120.50.
        ''' </summary>
        Public Property resdet_PriceGross() As Decimal
            Get
                ' The literal 0 is widened to Decimal on return.
                If Me.IsNull(Me.tableistReservationDetail.resdet_PriceGrossColumn) Then Return 0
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
        ''' <summary>
        ''' Same Decimal zero-on-null rule: a DBNull margin reads as 0.
        ''' </summary>
        Public Property resdet_Margin() As Decimal
            Get
                If Me.IsNull(Me.tableistReservationDetail.resdet_MarginColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is written straight to the column, with no range check on the margin.
                Me(Me.tableistReservationDetail.resdet_MarginColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class istReservationDetailContDataTable
        ''' <summary>
        ''' Builds the table as "istReservationDetailCont", matching the key ReservationXML.InitVars
        ''' uses to find it.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservationDetailCont")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copies settings from another table under the same rules as the other typed tables. The
        ''' source must belong to a DataSet, and no columns are copied.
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
        ''' Rows.Count, which includes rows marked Deleted until their changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Friend accessors for the 13 columns, each returning the cached field that InitClass and
        ''' InitVars set.
        ''' </summary>
        Friend ReadOnly Property resdetcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_SysActive
            End Get
        End Property
        Friend ReadOnly Property resdetcont_resdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_resdet_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_transcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_transcont_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_transstage_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_transstage_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_HeadCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_HeadCount
            End Get
        End Property
        Friend ReadOnly Property resdetcont_accomcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_accomcont_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Amount
            End Get
        End Property
        Friend ReadOnly Property resdetcont_headcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_headcont_UniId
            End Get
        End Property
        Friend ReadOnly Property resdetcont_RequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Request
            End Get
        End Property
        Friend ReadOnly Property resdetcont_RequestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Requested
            End Get
        End Property
        Friend ReadOnly Property resdetcont_RowStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_RowState
            End Get
        End Property
        Friend ReadOnly Property resdetcont_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Status
            End Get
        End Property
        ''' <summary>
        ''' Casts to the typed row, which holds for rows created through NewRowFromBuilder. An
        ''' out-of-range index fails in Rows before the cast.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationDetailContRow
            Get
                Return CType(Me.Rows(index),istReservationDetailContRow)
            End Get
        End Property
        ''' <summary>
        ''' Subscribers receive an istReservationDetailContRowChangeEvent carrying the typed row and
        ''' the pending DataRowAction, before the change is applied.
        ''' </summary>
        Public Event istReservationDetailContRowChanging As istReservationDetailContRowChangeEventHandler
        ''' <summary>
        ''' The row must have been created by this table and must not be in Rows yet; Rows.Add
        ''' rejects both other cases.
        ''' </summary>
        Public Overloads Sub AddistReservationDetailContRow(ByVal row As istReservationDetailContRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates DataRow objects in Rows order, deleted rows included.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The base copy builds the new table through CreateInstance, and InitVars then re-binds
        ''' the 13 column fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationDetailContDataTable = CType(MyBase.Clone,istReservationDetailContDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Gives the base Clone and Copy a typed instance to fill.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationDetailContDataTable
        End Function
        ''' <summary>
        ''' Re-reads each column by name. A name missing from Columns leaves its field Nothing and
        ''' makes the row accessors that use it fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnresdetcont_UniId = MyBase.Columns("resdetcont_UniId")
            Me.columnresdetcont_SysActive = MyBase.Columns("resdetcont_SysActive")
            Me.columnresdetcont_resdet_UniId = MyBase.Columns("resdetcont_resdet_UniId")
            Me.columnresdetcont_transcont_UniId = MyBase.Columns("resdetcont_transcont_UniId")
            Me.columnresdetcont_transstage_UniId = MyBase.Columns("resdetcont_transstage_UniId")
            Me.columnresdetcont_HeadCount = MyBase.Columns("resdetcont_HeadCount")
            Me.columnresdetcont_accomcont_UniId = MyBase.Columns("resdetcont_accomcont_UniId")
            Me.columnresdetcont_Amount = MyBase.Columns("resdetcont_Amount")
            Me.columnresdetcont_headcont_UniId = MyBase.Columns("resdetcont_headcont_UniId")
            Me.columnresdetcont_Request = MyBase.Columns("resdetcont_Request")
            Me.columnresdetcont_Requested = MyBase.Columns("resdetcont_Requested")
            Me.columnresdetcont_RowState = MyBase.Columns("resdetcont_RowState")
            Me.columnresdetcont_Status = MyBase.Columns("resdetcont_Status")
        End Sub
        ''' <summary>
        ''' Builds the 13 stored columns in order, from ordinal 0 for resdetcont_UniId to 12 for
        ''' resdetcont_Status. Each one maps to an XML element.
        ''' </summary>
        Private Sub InitClass()
            Me.columnresdetcont_UniId = New Global.System.Data.DataColumn("resdetcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_UniId)
            Me.columnresdetcont_SysActive = New Global.System.Data.DataColumn("resdetcont_SysActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_SysActive)
            Me.columnresdetcont_resdet_UniId = New Global.System.Data.DataColumn("resdetcont_resdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_resdet_UniId)
            Me.columnresdetcont_transcont_UniId = New Global.System.Data.DataColumn("resdetcont_transcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_transcont_UniId)
            Me.columnresdetcont_transstage_UniId = New Global.System.Data.DataColumn("resdetcont_transstage_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_transstage_UniId)
            Me.columnresdetcont_HeadCount = New Global.System.Data.DataColumn("resdetcont_HeadCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_HeadCount)
            Me.columnresdetcont_accomcont_UniId = New Global.System.Data.DataColumn("resdetcont_accomcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_accomcont_UniId)
            Me.columnresdetcont_Amount = New Global.System.Data.DataColumn("resdetcont_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_Amount)
            Me.columnresdetcont_headcont_UniId = New Global.System.Data.DataColumn("resdetcont_headcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_headcont_UniId)
            Me.columnresdetcont_Request = New Global.System.Data.DataColumn("resdetcont_Request", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_Request)
            Me.columnresdetcont_Requested = New Global.System.Data.DataColumn("resdetcont_Requested", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_Requested)
            ' resdetcont_RowState is a String column, whereas resdet_RowState in the detail table
            ' is an Integer.
            Me.columnresdetcont_RowState = New Global.System.Data.DataColumn("resdetcont_RowState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_RowState)
            Me.columnresdetcont_Status = New Global.System.Data.DataColumn("resdetcont_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_Status)
        End Sub
        ''' <summary>
        ''' Returns a detached row with DBNull in every column, since no column sets a DefaultValue.
        ''' It joins the table through AddistReservationDetailContRow.
        ''' </summary>
        Public Function NewistReservationDetailContRow() As istReservationDetailContRow
            Return CType(Me.NewRow,istReservationDetailContRow)
        End Function
        ''' <summary>
        ''' Makes every row created by the base NewRow an istReservationDetailContRow, which the
        ''' casts in Item and the OnRow overrides rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationDetailContRow(builder)
        End Function
        ''' <summary>
        ''' Lets the base table build arrays of the typed row class, for example for Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationDetailContRow)
        End Function
        ''' <summary>
        ''' The base notification goes out first. The typed event is raised only when a handler is
        ''' attached, so no argument object is built otherwise.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istReservationDetailContRowChangedEvent) Is Nothing) Then
                RaiseEvent istReservationDetailContRowChanged(Me, New istReservationDetailContRowChangeEvent(CType(e.Row,istReservationDetailContRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Runs before the change is committed, and an exception thrown by a handler reaches the
        ''' code making the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationDetailContRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationDetailContRowChanging(Me, New istReservationDetailContRowChangeEvent(CType(e.Row,istReservationDetailContRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' After the deletion, the handler can no longer read the row's current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationDetailContRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationDetailContRowDeleted(Me, New istReservationDetailContRowChangeEvent(CType(e.Row,istReservationDetailContRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Raised before the deletion, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationDetailContRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationDetailContRowDeleting(Me, New istReservationDetailContRowChangeEvent(CType(e.Row,istReservationDetailContRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Takes the row out of Rows immediately instead of marking it Deleted, so nothing of it
        ''' remains in the table.
        ''' </summary>
        Public Sub RemoveistReservationDetailContRow(ByVal row As istReservationDetailContRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationDetailContRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table. It is set once in the constructor, and every
        ''' accessor uses it to reach the column fields.
        ''' </summary>
        Private tableistReservationDetailCont As istReservationDetailContDataTable
        
        ''' <summary>
        ''' Only the table creates these rows, through NewRowFromBuilder, so the cast below holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationDetailCont = CType(Me.Table,istReservationDetailContDataTable)
        End Sub
        
        ''' <summary>
        ''' Here the identity column has the zero-on-null guard, unlike resdet_UniId in the detail
        ''' table, so an unset id reads 0. Use Isresdetcont_UniIdNull to tell it apart from a stored
        ''' 0.
        ''' </summary>
        Public Property resdetcont_UniId() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetailCont.resdetcont_UniIdColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String read; DBNull raises StrongTypingException.
        ''' </summary>
        Public Property resdetcont_SysActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_SysActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This detail id reference has no guard, so DBNull throws StrongTypingException. The other
        ''' id references in this row read 0 on DBNull instead.
        ''' </summary>
        Public Property resdetcont_resdet_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_resdet_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_resdet_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zero-on-null: a row with no transcont id reads 0.
        ''' </summary>
        Public Property resdetcont_transcont_UniId() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zero-on-null: a row with no transstage id reads 0.
        ''' </summary>
        Public Property resdetcont_transstage_UniId() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HeadCount reads 0 when unset, so a sum over rows counts a missing headcount as zero. For
        ''' example, values 2, DBNull and 3 add up to 5.
        ''' </summary>
        Public Property resdetcont_HeadCount() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetailCont.resdetcont_HeadCountColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_HeadCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_HeadCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zero-on-null: an unset accomcont id reads 0.
        ''' </summary>
        Public Property resdetcont_accomcont_UniId() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetailCont.resdetcont_accomcont_UniIdColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_accomcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_accomcont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same zero-on-null rule for Amount.
        ''' </summary>
        Public Property resdetcont_Amount() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetailCont.resdetcont_AmountColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zero-on-null: an unset headcont id reads 0.
        ''' </summary>
        Public Property resdetcont_headcont_UniId() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Request and Requested both read 0 on DBNull, so an unset value and a stored 0 cannot be
        ''' told apart without the Is...Null methods.
        ''' </summary>
        Public Property resdetcont_Request() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetailCont.resdetcont_RequestColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_RequestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_RequestColumn) = value
            End Set
        End Property
        
        Public Property resdetcont_Requested() As Integer
            Get
                If Me.IsNull(Me.tableistReservationDetailCont.resdetcont_RequestedColumn) Then Return 0
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_RequestedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_RequestedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String read; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property resdetcont_RowState() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_RowStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_RowStateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String read; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property resdetcont_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetailCont.resdetcont_StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull tests the column's value. For the properties that read 0 on DBNull, this is the
        ''' only way to tell an unset value from a stored 0.
        ''' </summary>
        Public Function Isresdetcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value, which the columns accept because none of them sets AllowDBNull to
        ''' False. Afterwards resdetcont_UniId reads 0.
        ''' </summary>
        Public Sub Setresdetcont_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_SysActiveColumn)
        End Function
        
        Public Sub Setresdetcont_SysActiveNull()
            Me(Me.tableistReservationDetailCont.resdetcont_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A True result means resdetcont_resdet_UniId would throw, so test this before reading
        ''' that property.
        ''' </summary>
        Public Function Isresdetcont_resdet_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_resdet_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading resdetcont_resdet_UniId throws StrongTypingException until a
        ''' new value is written.
        ''' </summary>
        Public Sub Setresdetcont_resdet_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_resdet_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_transcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn)
        End Function
        
        Public Sub Setresdetcont_transcont_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_transstage_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn)
        End Function
        
        Public Sub Setresdetcont_transstage_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_HeadCountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_HeadCountColumn)
        End Function
        
        Public Sub Setresdetcont_HeadCountNull()
            Me(Me.tableistReservationDetailCont.resdetcont_HeadCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_accomcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_accomcont_UniIdColumn)
        End Function
        
        Public Sub Setresdetcont_accomcont_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_accomcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_AmountColumn)
        End Function
        
        Public Sub Setresdetcont_AmountNull()
            Me(Me.tableistReservationDetailCont.resdetcont_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_headcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn)
        End Function
        
        Public Sub Setresdetcont_headcont_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_RequestNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_RequestColumn)
        End Function
        
        Public Sub Setresdetcont_RequestNull()
            Me(Me.tableistReservationDetailCont.resdetcont_RequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_RequestedNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_RequestedColumn)
        End Function
        
        Public Sub Setresdetcont_RequestedNull()
            Me(Me.tableistReservationDetailCont.resdetcont_RequestedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_RowStateNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_RowStateColumn)
        End Function
        
        Public Sub Setresdetcont_RowStateNull()
            Me(Me.tableistReservationDetailCont.resdetcont_RowStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdetcont_StatusNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_StatusColumn)
        End Function
        
        Public Sub Setresdetcont_StatusNull()
            Me(Me.tableistReservationDetailCont.resdetcont_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
        '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationDetailContRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event data holding the row and the action reported by the table. The constructor sets
        ''' both once, and they are exposed read-only.
        ''' </summary>
        Private eventRow As istReservationDetailContRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and DataRowAction handed over by the table's OnRow overrides. The row
        ''' is the live object in the table, not a snapshot.
        ''' </summary>
        Public Sub New(ByVal row As istReservationDetailContRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row reference, whose values may differ from the moment of the event if a
        ''' handler or later code edits it.
        ''' </summary>
        Public ReadOnly Property Row() As istReservationDetailContRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers which change occurred, such as Add, Change or Delete.
        ''' </summary>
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
    Public Class istReservationPassengerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The ten cached column fields of istReservationPassenger, set by InitClass and refreshed
        ''' by InitVars.
        ''' </summary>
        Private columnrespass_RowState As Global.System.Data.DataColumn
        
        Private columnrespass_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_pass_TechId As Global.System.Data.DataColumn
        
        Private columnrespass_res_TechId As Global.System.Data.DataColumn
        
        Private columnrespass_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnrespass_Name As Global.System.Data.DataColumn
        
        Private columnrespass_Main As Global.System.Data.DataColumn
        
        Private columnrespass_Child As Global.System.Data.DataColumn
        
        Private columnrespass_mister_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_accom_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table as "istReservationPassenger", the key ReservationXML.InitVars looks
        ''' up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservationPassenger")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies table settings only where the source overrides its DataSet. The source must
        ''' belong to a DataSet, and its columns are not copied.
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
        ''' Rows.Count, which includes rows marked Deleted until their changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property respass_RowStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_RowState
            End Get
        End Property
        
        Friend ReadOnly Property respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_pass_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_pass_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respass_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respass_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_DateOfBirth
            End Get
        End Property
        
        Friend ReadOnly Property respass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Name
            End Get
        End Property
        
        Friend ReadOnly Property respass_MainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Main
            End Get
        End Property
        
        Friend ReadOnly Property respass_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_Child
            End Get
        End Property
        
        Friend ReadOnly Property respass_mister_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_mister_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respass_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespass_accom_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows; valid indexes run from 0 to Count − 1.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationPassengerRow
            Get
                Return CType(Me.Rows(index),istReservationPassengerRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised by the OnRow overrides below after the base notifications.
        ''' </summary>
        Public Event istReservationPassengerRowDeleting As istReservationPassengerRowChangeEventHandler
        
        Public Event istReservationPassengerRowDeleted As istReservationPassengerRowChangeEventHandler
        
        Public Event istReservationPassengerRowChanging As istReservationPassengerRowChangeEventHandler
        
        Public Event istReservationPassengerRowChanged As istReservationPassengerRowChangeEventHandler
        
        ''' <summary>
        ''' Accepts only a row created by this table that has not been added yet.
        ''' </summary>
        Public Overloads Sub AddistReservationPassengerRow(ByVal row As istReservationPassengerRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base copy runs through CreateInstance, and InitVars then re-binds the ten column
        ''' fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationPassengerDataTable = CType(MyBase.Clone,istReservationPassengerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationPassengerDataTable
        End Function
        
        ''' <summary>
        ''' Re-binds the ten column fields by name after the column objects are replaced, as happens
        ''' in Clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnrespass_RowState = MyBase.Columns("respass_RowState")
            Me.columnrespass_UniId = MyBase.Columns("respass_UniId")
            Me.columnrespass_pass_TechId = MyBase.Columns("respass_pass_TechId")
            Me.columnrespass_res_TechId = MyBase.Columns("respass_res_TechId")
            Me.columnrespass_DateOfBirth = MyBase.Columns("respass_DateOfBirth")
            Me.columnrespass_Name = MyBase.Columns("respass_Name")
            Me.columnrespass_Main = MyBase.Columns("respass_Main")
            Me.columnrespass_Child = MyBase.Columns("respass_Child")
            Me.columnrespass_mister_UniId = MyBase.Columns("respass_mister_UniId")
            Me.columnrespass_accom_UniId = MyBase.Columns("respass_accom_UniId")
        End Sub
        
        ''' <summary>
        ''' Builds ten stored columns in order, from ordinal 0 for respass_RowState to 9 for
        ''' respass_accom_UniId, each written as an XML element.
        ''' </summary>
        Private Sub InitClass()
            Me.columnrespass_RowState = New Global.System.Data.DataColumn("respass_RowState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_RowState)
            Me.columnrespass_UniId = New Global.System.Data.DataColumn("respass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_UniId)
            Me.columnrespass_pass_TechId = New Global.System.Data.DataColumn("respass_pass_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_pass_TechId)
            Me.columnrespass_res_TechId = New Global.System.Data.DataColumn("respass_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_res_TechId)
            ' Date column: a birth date is held as a full date-time value, and as DBNull when
            ' unset.
            Me.columnrespass_DateOfBirth = New Global.System.Data.DataColumn("respass_DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_DateOfBirth)
            Me.columnrespass_Name = New Global.System.Data.DataColumn("respass_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Name)
            ' Main and Child are Boolean columns, and their readers throw on DBNull instead of
            ' yielding False.
            Me.columnrespass_Main = New Global.System.Data.DataColumn("respass_Main", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Main)
            Me.columnrespass_Child = New Global.System.Data.DataColumn("respass_Child", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Child)
            Me.columnrespass_mister_UniId = New Global.System.Data.DataColumn("respass_mister_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_mister_UniId)
            Me.columnrespass_accom_UniId = New Global.System.Data.DataColumn("respass_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_accom_UniId)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row holding DBNull in all ten columns. It is not in Rows until it is
        ''' added.
        ''' </summary>
        Public Function NewistReservationPassengerRow() As istReservationPassengerRow
            Return CType(Me.NewRow,istReservationPassengerRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationPassengerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationPassengerRow)
        End Function
        
        ''' <summary>
        ''' Raises the base RowChanged first, then the typed event only when a handler is attached.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istReservationPassengerRowChangedEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerRowChanged(Me, New istReservationPassengerRowChangeEvent(CType(e.Row,istReservationPassengerRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationPassengerRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerRowChanging(Me, New istReservationPassengerRowChangeEvent(CType(e.Row,istReservationPassengerRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationPassengerRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerRowDeleted(Me, New istReservationPassengerRowChangeEvent(CType(e.Row,istReservationPassengerRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationPassengerRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerRowDeleting(Me, New istReservationPassengerRowChangeEvent(CType(e.Row,istReservationPassengerRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows at once rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistReservationPassengerRow(ByVal row As istReservationPassengerRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationPassengerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table, cached by the constructor for the accessors.
        ''' </summary>
        Private tableistReservationPassenger As istReservationPassengerDataTable
        
        ''' <summary>
        ''' Rows come only from the table's NewRowFromBuilder, so the cast to
        ''' istReservationPassengerDataTable holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationPassenger = CType(Me.Table,istReservationPassengerDataTable)
        End Sub
        
        ''' <summary>
        ''' No reader in this class guards against DBNull. Each throws StrongTypingException on a
        ''' null column, so callers check the matching Is...Null method first.
        ''' </summary>
        Public Property respass_RowState() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassenger.respass_RowStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassenger.respass_RowStateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded: an unset respass_UniId throws instead of reading 0, unlike resdetcont_UniId.
        ''' </summary>
        Public Property respass_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassenger.respass_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassenger.respass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respass_pass_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassenger.respass_pass_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassenger.respass_pass_TechIdColumn) = value
            End Set
        End Property
        
        Public Property respass_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassenger.respass_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassenger.respass_res_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull throws here. For a passenger without a recorded birth date, test
        ''' Isrespass_DateOfBirthNull before reading.
        ''' </summary>
        Public Property respass_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassenger.respass_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassenger.respass_DateOfBirthColumn) = value
            End Set
        End Property
        
        Public Property respass_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassenger.respass_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassenger.respass_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean read with no default value: DBNull throws instead of reading False.
        ''' </summary>
        Public Property respass_Main() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassenger.respass_MainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassenger.respass_MainColumn) = value
            End Set
        End Property
        
        Public Property respass_Child() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassenger.respass_ChildColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassenger.respass_ChildColumn) = value
            End Set
        End Property
        
        Public Property respass_mister_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassenger.respass_mister_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassenger.respass_mister_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respass_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassenger.respass_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassenger.respass_accom_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' These Is/Set pairs are this row's only null handling, because every getter above throws
        ''' on DBNull.
        ''' </summary>
        Public Function Isrespass_RowStateNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_RowStateColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull makes respass_RowState unreadable through its property until a new value
        ''' is written.
        ''' </summary>
        Public Sub Setrespass_RowStateNull()
            Me(Me.tableistReservationPassenger.respass_RowStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_UniIdColumn)
        End Function
        
        Public Sub Setrespass_UniIdNull()
            Me(Me.tableistReservationPassenger.respass_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_pass_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_pass_TechIdColumn)
        End Function
        
        Public Sub Setrespass_pass_TechIdNull()
            Me(Me.tableistReservationPassenger.respass_pass_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_res_TechIdColumn)
        End Function
        
        Public Sub Setrespass_res_TechIdNull()
            Me(Me.tableistReservationPassenger.respass_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading respass_DateOfBirth, which throws on DBNull.
        ''' </summary>
        Public Function Isrespass_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_DateOfBirthColumn)
        End Function
        
        Public Sub Setrespass_DateOfBirthNull()
            Me(Me.tableistReservationPassenger.respass_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_NameColumn)
        End Function
        
        Public Sub Setrespass_NameNull()
            Me(Me.tableistReservationPassenger.respass_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_MainNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_MainColumn)
        End Function
        
        Public Sub Setrespass_MainNull()
            Me(Me.tableistReservationPassenger.respass_MainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_ChildNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_ChildColumn)
        End Function
        
        Public Sub Setrespass_ChildNull()
            Me(Me.tableistReservationPassenger.respass_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_mister_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_mister_UniIdColumn)
        End Function
        
        Public Sub Setrespass_mister_UniIdNull()
            Me(Me.tableistReservationPassenger.respass_mister_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_accom_UniIdColumn)
        End Function
        
        Public Sub Setrespass_accom_UniIdNull()
            Me(Me.tableistReservationPassenger.respass_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationPassengerRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action for one typed passenger notification, fixed at construction.
        ''' </summary>
        Private eventRow As istReservationPassengerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the references to the row and action supplied by the table's override; nothing is
        ''' copied.
        ''' </summary>
        Public Sub New(ByVal row As istReservationPassengerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationPassengerRow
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
    Public Class istReservationTurnDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The seven cached column fields of istReservationTurn, filled by InitClass and re-bound
        ''' by InitVars.
        ''' </summary>
        Private columnresturn_RowState As Global.System.Data.DataColumn
        
        Private columnresturn_UniId As Global.System.Data.DataColumn
        
        Private columnresturn_res_TechId As Global.System.Data.DataColumn
        
        Private columnresturn_DateFrom As Global.System.Data.DataColumn
        
        Private columnresturn_Name As Global.System.Data.DataColumn
        
        Private columnresturn_DateTo As Global.System.Data.DataColumn
        
        Private columnresturn_HeadCount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table as "istReservationTurn", matching the lookup key in
        ''' ReservationXML.InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservationTurn")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Same settings-copy rules as the other tables: the source must be in a DataSet, and no
        ''' columns are copied.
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
        
        Friend ReadOnly Property resturn_RowStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_RowState
            End Get
        End Property
        
        Friend ReadOnly Property resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resturn_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property resturn_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property resturn_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_Name
            End Get
        End Property
        
        Friend ReadOnly Property resturn_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property resturn_HeadCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresturn_HeadCount
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer; the cast holds for rows created through NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationTurnRow
            Get
                Return CType(Me.Rows(index),istReservationTurnRow)
            End Get
        End Property
        
        Public Event istReservationTurnRowDeleting As istReservationTurnRowChangeEventHandler
        
        Public Event istReservationTurnRowDeleted As istReservationTurnRowChangeEventHandler
        
        Public Event istReservationTurnRowChanging As istReservationTurnRowChangeEventHandler
        
        Public Event istReservationTurnRowChanged As istReservationTurnRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewistReservationTurnRow of this table and must not already be in
        ''' Rows.
        ''' </summary>
        Public Overloads Sub AddistReservationTurnRow(ByVal row As istReservationTurnRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone runs through CreateInstance, and InitVars then re-binds the seven column
        ''' fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationTurnDataTable = CType(MyBase.Clone,istReservationTurnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationTurnDataTable
        End Function
        
        ''' <summary>
        ''' Re-binds the columns by name; a name that is missing leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnresturn_RowState = MyBase.Columns("resturn_RowState")
            Me.columnresturn_UniId = MyBase.Columns("resturn_UniId")
            Me.columnresturn_res_TechId = MyBase.Columns("resturn_res_TechId")
            Me.columnresturn_DateFrom = MyBase.Columns("resturn_DateFrom")
            Me.columnresturn_Name = MyBase.Columns("resturn_Name")
            Me.columnresturn_DateTo = MyBase.Columns("resturn_DateTo")
            Me.columnresturn_HeadCount = MyBase.Columns("resturn_HeadCount")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in order, from ordinal 0 for resturn_RowState to 6 for
        ''' resturn_HeadCount, each stored and written as an XML element.
        ''' </summary>
        Private Sub InitClass()
            Me.columnresturn_RowState = New Global.System.Data.DataColumn("resturn_RowState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_RowState)
            Me.columnresturn_UniId = New Global.System.Data.DataColumn("resturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_UniId)
            Me.columnresturn_res_TechId = New Global.System.Data.DataColumn("resturn_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_res_TechId)
            ' DateFrom and DateTo are independent Date columns, and nothing here keeps DateFrom at
            ' or before DateTo.
            Me.columnresturn_DateFrom = New Global.System.Data.DataColumn("resturn_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_DateFrom)
            Me.columnresturn_Name = New Global.System.Data.DataColumn("resturn_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_Name)
            Me.columnresturn_DateTo = New Global.System.Data.DataColumn("resturn_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_DateTo)
            Me.columnresturn_HeadCount = New Global.System.Data.DataColumn("resturn_HeadCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_HeadCount)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with DBNull in all seven columns until values are set.
        ''' </summary>
        Public Function NewistReservationTurnRow() As istReservationTurnRow
            Return CType(Me.NewRow,istReservationTurnRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationTurnRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationTurnRow)
        End Function
        
        ''' <summary>
        ''' Raises the typed Changed event after the base one, only when there is a subscriber.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istReservationTurnRowChangedEvent) Is Nothing) Then
                RaiseEvent istReservationTurnRowChanged(Me, New istReservationTurnRowChangeEvent(CType(e.Row,istReservationTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationTurnRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationTurnRowChanging(Me, New istReservationTurnRowChangeEvent(CType(e.Row,istReservationTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationTurnRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationTurnRowDeleted(Me, New istReservationTurnRowChangeEvent(CType(e.Row,istReservationTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationTurnRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationTurnRowDeleting(Me, New istReservationTurnRowChangeEvent(CType(e.Row,istReservationTurnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row at once rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistReservationTurnRow(ByVal row As istReservationTurnRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationTurnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed owning table for the accessors.
        ''' </summary>
        Private tableistReservationTurn As istReservationTurnDataTable
        
        ''' <summary>
        ''' Constructed only by the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationTurn = CType(Me.Table,istReservationTurnDataTable)
        End Sub
        
        Public Property resturn_RowState() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_RowStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_RowStateColumn) = value
            End Set
        End Property
        
        Public Property resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resturn_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_res_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull; no default date is supplied.
        ''' </summary>
        Public Property resturn_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resturn_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_NameColumn) = value
            End Set
        End Property
        
        Public Property resturn_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_DateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike resdetcont_HeadCount, this headcount has no zero default and throws on DBNull.
        ''' Summing over turns therefore needs Isresturn_HeadCountNull checks.
        ''' </summary>
        Public Property resturn_HeadCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationTurn.resturn_HeadCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationTurn.resturn_HeadCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null tests for each of the seven columns. Every getter in this class throws on DBNull,
        ''' so these are the way to handle optional values.
        ''' </summary>
        Public Function Isresturn_RowStateNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_RowStateColumn)
        End Function
        
        ''' <summary>
        ''' Clears the column to DBNull.Value, which is accepted because the columns keep the
        ''' default AllowDBNull of True.
        ''' </summary>
        Public Sub Setresturn_RowStateNull()
            Me(Me.tableistReservationTurn.resturn_RowStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_UniIdColumn)
        End Function
        
        Public Sub Setresturn_UniIdNull()
            Me(Me.tableistReservationTurn.resturn_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_res_TechIdColumn)
        End Function
        
        Public Sub Setresturn_res_TechIdNull()
            Me(Me.tableistReservationTurn.resturn_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_DateFromColumn)
        End Function
        
        Public Sub Setresturn_DateFromNull()
            Me(Me.tableistReservationTurn.resturn_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_NameColumn)
        End Function
        
        Public Sub Setresturn_NameNull()
            Me(Me.tableistReservationTurn.resturn_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_DateToColumn)
        End Function
        
        Public Sub Setresturn_DateToNull()
            Me(Me.tableistReservationTurn.resturn_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_HeadCountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationTurn.resturn_HeadCountColumn)
        End Function
        
        Public Sub Setresturn_HeadCountNull()
            Me(Me.tableistReservationTurn.resturn_HeadCountColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationTurnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row and action for a turn notification.
        ''' </summary>
        Private eventRow As istReservationTurnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the references handed over by the table's OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As istReservationTurnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationTurnRow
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
    Public Class istReservationPassengerTurnDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The eight cached column fields of istReservationPassengerTurn.
        ''' </summary>
        Private columnrespassturn_RowState As Global.System.Data.DataColumn
        
        Private columnrespassturn_res_TechId As Global.System.Data.DataColumn
        
        Private columnrespassturn_respass_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_resturn_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_accom_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_roomtype_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_supply_UniId As Global.System.Data.DataColumn
        
        Private columnrespassturn_transtype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name "istReservationPassengerTurn" must equal the key used in
        ''' ReservationXML.InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservationPassengerTurn")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only where the source overrides them, plus
        ''' Prefix, MinimumCapacity and DisplayExpression unconditionally. The source must be in a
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
        
        Friend ReadOnly Property respassturn_RowStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_RowState
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_respass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_resturn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_resturn_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_roomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_roomtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_supply_UniId
            End Get
        End Property
        
        Friend ReadOnly Property respassturn_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrespassturn_transtype_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows; valid indexes run from 0 to Count − 1.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationPassengerTurnRow
            Get
                Return CType(Me.Rows(index),istReservationPassengerTurnRow)
            End Get
        End Property
        
        Public Event istReservationPassengerTurnRowDeleting As istReservationPassengerTurnRowChangeEventHandler
        
        Public Event istReservationPassengerTurnRowDeleted As istReservationPassengerTurnRowChangeEventHandler
        
        Public Event istReservationPassengerTurnRowChanging As istReservationPassengerTurnRowChangeEventHandler
        
        Public Event istReservationPassengerTurnRowChanged As istReservationPassengerTurnRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that this table created and that has not been added yet.
        ''' </summary>
        Public Overloads Sub AddistReservationPassengerTurnRow(ByVal row As istReservationPassengerTurnRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones through CreateInstance, then re-binds the eight column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationPassengerTurnDataTable = CType(MyBase.Clone,istReservationPassengerTurnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationPassengerTurnDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads each of the eight columns by name after the column objects are replaced.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnrespassturn_RowState = MyBase.Columns("respassturn_RowState")
            Me.columnrespassturn_res_TechId = MyBase.Columns("respassturn_res_TechId")
            Me.columnrespassturn_respass_UniId = MyBase.Columns("respassturn_respass_UniId")
            Me.columnrespassturn_resturn_UniId = MyBase.Columns("respassturn_resturn_UniId")
            Me.columnrespassturn_accom_UniId = MyBase.Columns("respassturn_accom_UniId")
            Me.columnrespassturn_roomtype_UniId = MyBase.Columns("respassturn_roomtype_UniId")
            Me.columnrespassturn_supply_UniId = MyBase.Columns("respassturn_supply_UniId")
            Me.columnrespassturn_transtype_UniId = MyBase.Columns("respassturn_transtype_UniId")
        End Sub
        
        ''' <summary>
        ''' Creates eight stored columns, String for RowState and Integer for the rest, from ordinal
        ''' 0 for respassturn_RowState to 7 for respassturn_transtype_UniId, all written as XML
        ''' elements.
        ''' </summary>
        Private Sub InitClass()
            Me.columnrespassturn_RowState = New Global.System.Data.DataColumn("respassturn_RowState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_RowState)
            Me.columnrespassturn_res_TechId = New Global.System.Data.DataColumn("respassturn_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_res_TechId)
            Me.columnrespassturn_respass_UniId = New Global.System.Data.DataColumn("respassturn_respass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_respass_UniId)
            Me.columnrespassturn_resturn_UniId = New Global.System.Data.DataColumn("respassturn_resturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_resturn_UniId)
            Me.columnrespassturn_accom_UniId = New Global.System.Data.DataColumn("respassturn_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_accom_UniId)
            Me.columnrespassturn_roomtype_UniId = New Global.System.Data.DataColumn("respassturn_roomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_roomtype_UniId)
            Me.columnrespassturn_supply_UniId = New Global.System.Data.DataColumn("respassturn_supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_supply_UniId)
            Me.columnrespassturn_transtype_UniId = New Global.System.Data.DataColumn("respassturn_transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_transtype_UniId)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with DBNull in all eight columns.
        ''' </summary>
        Public Function NewistReservationPassengerTurnRow() As istReservationPassengerTurnRow
            Return CType(Me.NewRow,istReservationPassengerTurnRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationPassengerTurnRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationPassengerTurnRow)
        End Function
        
        ''' <summary>
        ''' Raises the base notification, then the typed event when there is a subscriber.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istReservationPassengerTurnRowChangedEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerTurnRowChanged(Me, New istReservationPassengerTurnRowChangeEvent(CType(e.Row,istReservationPassengerTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istReservationPassengerTurnRowChangingEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerTurnRowChanging(Me, New istReservationPassengerTurnRowChangeEvent(CType(e.Row,istReservationPassengerTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istReservationPassengerTurnRowDeletedEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerTurnRowDeleted(Me, New istReservationPassengerTurnRowChangeEvent(CType(e.Row,istReservationPassengerTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istReservationPassengerTurnRowDeletingEvent) Is Nothing) Then
                RaiseEvent istReservationPassengerTurnRowDeleting(Me, New istReservationPassengerTurnRowChangeEvent(CType(e.Row,istReservationPassengerTurnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row at once rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistReservationPassengerTurnRow(ByVal row As istReservationPassengerTurnRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationPassengerTurnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table for the accessors.
        ''' </summary>
        Private tableistReservationPassengerTurn As istReservationPassengerTurnDataTable
        
        ''' <summary>
        ''' Built only through the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationPassengerTurn = CType(Me.Table,istReservationPassengerTurnDataTable)
        End Sub
        
        Public Property respassturn_RowState() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassengerTurn.respassturn_RowStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassengerTurn.respassturn_RowStateColumn) = value
            End Set
        End Property
        
        Public Property respassturn_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassengerTurn.respassturn_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassengerTurn.respassturn_res_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The passenger and turn references are plain Integer columns. Nothing here checks that a
        ''' matching respass_UniId or resturn_UniId exists in the other tables, and an unset value
        ''' throws on read.
        ''' </summary>
        Public Property respassturn_respass_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassengerTurn.respassturn_respass_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassengerTurn.respassturn_respass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassengerTurn.respassturn_resturn_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassengerTurn.respassturn_resturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassengerTurn.respassturn_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassengerTurn.respassturn_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_roomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassengerTurn.respassturn_roomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassengerTurn.respassturn_roomtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassengerTurn.respassturn_supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassengerTurn.respassturn_supply_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respassturn_transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationPassengerTurn.respassturn_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationPassengerTurn.respassturn_transtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null tests; every getter in this row throws StrongTypingException on DBNull.
        ''' </summary>
        Public Function Isrespassturn_RowStateNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassengerTurn.respassturn_RowStateColumn)
        End Function
        
        ''' <summary>
        ''' Sets DBNull.Value; reading respassturn_RowState afterwards throws until a new value is
        ''' written.
        ''' </summary>
        Public Sub Setrespassturn_RowStateNull()
            Me(Me.tableistReservationPassengerTurn.respassturn_RowStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassengerTurn.respassturn_res_TechIdColumn)
        End Function
        
        Public Sub Setrespassturn_res_TechIdNull()
            Me(Me.tableistReservationPassengerTurn.respassturn_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_respass_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassengerTurn.respassturn_respass_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_respass_UniIdNull()
            Me(Me.tableistReservationPassengerTurn.respassturn_respass_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_resturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassengerTurn.respassturn_resturn_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_resturn_UniIdNull()
            Me(Me.tableistReservationPassengerTurn.respassturn_resturn_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassengerTurn.respassturn_accom_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_accom_UniIdNull()
            Me(Me.tableistReservationPassengerTurn.respassturn_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_roomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassengerTurn.respassturn_roomtype_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_roomtype_UniIdNull()
            Me(Me.tableistReservationPassengerTurn.respassturn_roomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_supply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassengerTurn.respassturn_supply_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_supply_UniIdNull()
            Me(Me.tableistReservationPassengerTurn.respassturn_supply_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading respassturn_transtype_UniId, which has no zero default.
        ''' </summary>
        Public Function Isrespassturn_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassengerTurn.respassturn_transtype_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_transtype_UniIdNull()
            Me(Me.tableistReservationPassengerTurn.respassturn_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationPassengerTurnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action for a passenger-turn notification.
        ''' </summary>
        Private eventRow As istReservationPassengerTurnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the references passed in from the table's override.
        ''' </summary>
        Public Sub New(ByVal row As istReservationPassengerTurnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istReservationPassengerTurnRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction the table reported, such as Add when the row entered Rows or Delete
        ''' when it was marked deleted.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    End Class
