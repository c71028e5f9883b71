Option Strict Off
Option Explicit On

Partial Public Class SupplierDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the istSupplier table held in Tables, so the typed property can return
    ''' it without a lookup by name. InitClass sets it on construction and InitVars resets it on a
    ''' clone. It must always be the same object that Tables holds.
    ''' </summary>
    Private tableistSupplier As istSupplierDataTable
    ''' <summary>
    ''' Same role for the istSupplierDetail table. If this field and Tables ever refer to different
    ''' objects, code using the typed property edits a table that is not part of this set.
    ''' </summary>
    Private tableistSupplierDetail As istSupplierDetailDataTable

    ''' <summary>
    ''' Builds an empty set with both tables in place. The order BeginInit, InitClass, EndInit
    ''' matters because the tables and their columns are created while the set is in initialization
    ''' mode, and EndInit ends that mode.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Opens initialization mode for the schema work done by InitClass. The EndInit two lines
        ' down must follow, or the set stays in that mode.
        Me.BeginInit
        Me.InitClass
        ' Closes initialization after both tables exist, so the set is ready to use as soon as the
        ' constructor returns.
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Tells the designer serializer to write out the table's contents rather than assign a new
    ''' table object, since the property has no setter.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istSupplier() As istSupplierDataTable
        Get
            ' Returns the cached field, not Tables("istSupplier"). After a Clone it is correct
            ' only because InitVars has re-pointed the field at the clone's table.
            Return Me.tableistSupplier
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istSupplierDetail() As istSupplierDetailDataTable
        Get
            Return Me.tableistSupplierDetail
        End Get
    End Property

    ''' <summary>
    ''' Produces a SupplierDS with the same schema. The base DataSet.Clone copies structure but not
    ''' rows, so both tables of the result start empty.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because the base Clone creates the copy as an instance of this class. The
        ' new object's cached table fields still need re-pointing, which the next line does.
        Dim cln As SupplierDS = CType(MyBase.Clone,SupplierDS)
        ' Without this step, the clone's typed properties could refer to tables other than those
        ' in the clone's own Tables collection. Reads and writes through them would then miss the
        ' clone's data.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-reads both table references from Tables by name, then lets each table re-read its own
    ''' column references. It is Friend so that Clone can call it. The names looked up here must
    ''' match the TableName each table constructor assigns.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistSupplier = CType(MyBase.Tables("istSupplier"),istSupplierDataTable)
        ' A table missing from Tables leaves its field Nothing. This check then skips that table's
        ' InitVars instead of throwing a NullReferenceException.
        If (Not (Me.tableistSupplier) Is Nothing) Then
            Me.tableistSupplier.InitVars
        End If
        ' Same lookup for the detail table. A table of that name but of another class would make
        ' this CType throw InvalidCastException.
        Me.tableistSupplierDetail = CType(MyBase.Tables("istSupplierDetail"),istSupplierDetailDataTable)
        If (Not (Me.tableistSupplierDetail) Is Nothing) Then
            Me.tableistSupplierDetail.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the set-wide properties first, then creates and adds the two tables. Both tables
    ''' therefore join a set whose Locale and EnforceConstraints are already in effect.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written or read as XML.
        ' Namespace two lines down qualifies that element.
        Me.DataSetName = "SupplierDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/SupplierDS.xsd"
        ' Locale hu-HU (Hungarian, Hungary) governs string comparison and sorting in the set's
        ' tables, such as in Select filters and sort expressions. It applies regardless of the
        ' current thread culture.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, adding or editing a row that breaks a key or unique
        ' constraint throws at once. For example, a second detail row with an existing
        ' suppdet_UniId raises ConstraintException.
        Me.EnforceConstraints = true
        ' InitClass is Private and called only from the constructor, so each table is created and
        ' added exactly once per set. Tables.Add would throw if a table of the same name were
        ' already present.
        Me.tableistSupplier = New istSupplierDataTable
        MyBase.Tables.Add(Me.tableistSupplier)
        Me.tableistSupplierDetail = New istSupplierDetailDataTable
        MyBase.Tables.Add(Me.tableistSupplierDetail)
    End Sub

    ''' <summary>
    ''' Handler type for the four typed row events of istSupplierDataTable. The e argument carries
    ''' the row already cast to istSupplierRow, together with the DataRowAction.
    ''' </summary>
    Public Delegate Sub istSupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As istSupplierRowChangeEvent)

    Partial Public Class istSupplierDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' One cached DataColumn per istSupplier column. The public ...Column properties return
        ''' these, and the row accessors use them as indexer keys, so each must refer to a column in
        ''' this table's own Columns collection.
        ''' </summary>
        Private columnsupp_UniId As Global.System.Data.DataColumn
        Private columnsupp_supptype_UniId As Global.System.Data.DataColumn
        Private columnsupp_paymode_UniId As Global.System.Data.DataColumn
        Private columnsupp_curr_UniId As Global.System.Data.DataColumn
        Private columnsupp_office_UniId As Global.System.Data.DataColumn
        Private columnsupp_user_UniId As Global.System.Data.DataColumn
        Private columnsupp_client_UniId As Global.System.Data.DataColumn
        Private columnsupp_res_TechId As Global.System.Data.DataColumn
        Private columnsupp_supp_UniId_Storno As Global.System.Data.DataColumn
        Private columnsupp_Number As Global.System.Data.DataColumn
        Private columnsupp_OriginalNumber As Global.System.Data.DataColumn
        Private columnsupp_Name As Global.System.Data.DataColumn
        Private columnsupp_PostCode As Global.System.Data.DataColumn
        Private columnsupp_City As Global.System.Data.DataColumn
        Private columnsupp_Address As Global.System.Data.DataColumn
        Private columnsupp_country_UniId As Global.System.Data.DataColumn
        Private columnsupp_MakeOutDate As Global.System.Data.DataColumn
        Private columnsupp_OriginalMakeOutDate As Global.System.Data.DataColumn
        Private columnsupp_FulFilmentDate As Global.System.Data.DataColumn
        Private columnsupp_DeadlineDate As Global.System.Data.DataColumn
        Private columnsupp_PaymentDate As Global.System.Data.DataColumn
        Private columnsupp_TripDateFrom As Global.System.Data.DataColumn
        Private columnsupp_TripDateTo As Global.System.Data.DataColumn
        Private columnsupp_Price As Global.System.Data.DataColumn
        Private columnsupp_PriceHUF As Global.System.Data.DataColumn
        Private columnsupp_CurrRateFulFill As Global.System.Data.DataColumn
        Private columnsupp_CurrRatePayment As Global.System.Data.DataColumn
        Private columnsupp_CommentHeader As Global.System.Data.DataColumn
        Private columnsupp_OriginalInvoicePdfFileName As Global.System.Data.DataColumn
        Private columnsupp_Package As Global.System.Data.DataColumn
        Private columnsupp_StornoDate As Global.System.Data.DataColumn
        Private columnsupp_Delivered As Global.System.Data.DataColumn
        Private columnsupp_DeliveredDate As Global.System.Data.DataColumn
        Private columnsupp_PositionNumber As Global.System.Data.DataColumn
        Private columnsupp_Generated As Global.System.Data.DataColumn
        Private columnsupp_Premium As Global.System.Data.DataColumn
        Private columnsupp_VATClosed As Global.System.Data.DataColumn
        Private columnsupp_office_TechId_Cost As Global.System.Data.DataColumn
        Private columnsupp_Verified As Global.System.Data.DataColumn
        Private columnsupp_pretence_UniId As Global.System.Data.DataColumn
        Private columnsupp_Detailed As Global.System.Data.DataColumn
        Private columnsupp_VAT_UniId As Global.System.Data.DataColumn
        Private columnsupp_NetPrice As Global.System.Data.DataColumn
        Private columnsupp_VATPrice As Global.System.Data.DataColumn
        Private columnsupp_PremiumPrice As Global.System.Data.DataColumn
        Private columnsupp_confirmed_user_TechId As Global.System.Data.DataColumn
        Private columnsupp_ConfirmedDate As Global.System.Data.DataColumn
        Private columnsupp_VATDate As Global.System.Data.DataColumn
        Private columnsupp_ContractPrice As Global.System.Data.DataColumn
        Private columnsupp_MainPassanger As Global.System.Data.DataColumn
        Private columnsupp_CustomerName As Global.System.Data.DataColumn
        Private columnsupp_CustomerPostCode As Global.System.Data.DataColumn
        Private columnsupp_CustomerCity As Global.System.Data.DataColumn
        Private columnsupp_CustomerAddress As Global.System.Data.DataColumn
        Private columnsupp_CustomerCountry_UniId As Global.System.Data.DataColumn
        Private columnsupp_Penalty As Global.System.Data.DataColumn
        Private columnsupp_fp_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Typed counterparts of the base DataTable row events. Subscribers receive an
        ''' istSupplierRowChangeEvent rather than the untyped DataRowChangeEventArgs.
        ''' </summary>
        Public Event istSupplierRowChanging As istSupplierRowChangeEventHandler
        Public Event istSupplierRowChanged As istSupplierRowChangeEventHandler
        Public Event istSupplierRowDeleting As istSupplierRowChangeEventHandler
        Public Event istSupplierRowDeleted As istSupplierRowChangeEventHandler

        ''' <summary>
        ''' Builds the table and its columns with the same BeginInit, InitClass, EndInit bracket the
        ''' set constructor uses.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' SupplierDS.InitVars finds this table after a Clone with Tables("istSupplier").
            ' Renaming it here alone would make that lookup return Nothing.
            Me.TableName = "istSupplier"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached column object. Indexing a row by the DataColumn avoids the name
        ''' search that indexing by a string performs.
        ''' </summary>
        Public ReadOnly Property supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_UniId
            End Get
        End Property

        Public ReadOnly Property supp_supptype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supptype_UniId
            End Get
        End Property

        Public ReadOnly Property supp_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_paymode_UniId
            End Get
        End Property

        Public ReadOnly Property supp_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_curr_UniId
            End Get
        End Property

        Public ReadOnly Property supp_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_UniId
            End Get
        End Property

        Public ReadOnly Property supp_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_user_UniId
            End Get
        End Property

        Public ReadOnly Property supp_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_client_UniId
            End Get
        End Property

        Public ReadOnly Property supp_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_res_TechId
            End Get
        End Property

        Public ReadOnly Property supp_supp_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supp_UniId_Storno
            End Get
        End Property

        Public ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property

        Public ReadOnly Property supp_OriginalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalNumber
            End Get
        End Property

        Public ReadOnly Property supp_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Name
            End Get
        End Property

        Public ReadOnly Property supp_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PostCode
            End Get
        End Property

        Public ReadOnly Property supp_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_City
            End Get
        End Property

        Public ReadOnly Property supp_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Address
            End Get
        End Property

        Public ReadOnly Property supp_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_country_UniId
            End Get
        End Property

        Public ReadOnly Property supp_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MakeOutDate
            End Get
        End Property

        Public ReadOnly Property supp_OriginalMakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalMakeOutDate
            End Get
        End Property

        Public ReadOnly Property supp_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_FulFilmentDate
            End Get
        End Property

        Public ReadOnly Property supp_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeadlineDate
            End Get
        End Property

        Public ReadOnly Property supp_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PaymentDate
            End Get
        End Property

        Public ReadOnly Property supp_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateFrom
            End Get
        End Property

        Public ReadOnly Property supp_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateTo
            End Get
        End Property

        Public ReadOnly Property supp_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Price
            End Get
        End Property

        Public ReadOnly Property supp_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PriceHUF
            End Get
        End Property

        Public ReadOnly Property supp_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRateFulFill
            End Get
        End Property

        Public ReadOnly Property supp_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRatePayment
            End Get
        End Property

        Public ReadOnly Property supp_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CommentHeader
            End Get
        End Property

        Public ReadOnly Property supp_OriginalInvoicePdfFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalInvoicePdfFileName
            End Get
        End Property

        Public ReadOnly Property supp_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Package
            End Get
        End Property

        Public ReadOnly Property supp_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_StornoDate
            End Get
        End Property

        Public ReadOnly Property supp_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Delivered
            End Get
        End Property

        Public ReadOnly Property supp_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeliveredDate
            End Get
        End Property

        Public ReadOnly Property supp_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PositionNumber
            End Get
        End Property

        Public ReadOnly Property supp_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Generated
            End Get
        End Property

        Public ReadOnly Property supp_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Premium
            End Get
        End Property

        Public ReadOnly Property supp_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATClosed
            End Get
        End Property

        Public ReadOnly Property supp_office_TechId_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_TechId_Cost
            End Get
        End Property

        Public ReadOnly Property supp_VerifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Verified
            End Get
        End Property

        Public ReadOnly Property supp_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_pretence_UniId
            End Get
        End Property

        Public ReadOnly Property supp_DetailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Detailed
            End Get
        End Property

        Public ReadOnly Property supp_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VAT_UniId
            End Get
        End Property

        Public ReadOnly Property supp_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_NetPrice
            End Get
        End Property

        Public ReadOnly Property supp_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATPrice
            End Get
        End Property

        Public ReadOnly Property supp_PremiumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PremiumPrice
            End Get
        End Property

        Public ReadOnly Property supp_confirmed_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_confirmed_user_TechId
            End Get
        End Property

        Public ReadOnly Property supp_ConfirmedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ConfirmedDate
            End Get
        End Property

        Public ReadOnly Property supp_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATDate
            End Get
        End Property

        Public ReadOnly Property supp_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ContractPrice
            End Get
        End Property

        Public ReadOnly Property supp_MainPassangerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MainPassanger
            End Get
        End Property

        Public ReadOnly Property supp_CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerName
            End Get
        End Property

        Public ReadOnly Property supp_CustomerPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerPostCode
            End Get
        End Property

        Public ReadOnly Property supp_CustomerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerCity
            End Get
        End Property

        Public ReadOnly Property supp_CustomerAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerAddress
            End Get
        End Property

        Public ReadOnly Property supp_CustomerCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerCountry_UniId
            End Get
        End Property

        Public ReadOnly Property supp_PenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Penalty
            End Get
        End Property

        ''' <summary>
        ''' Read by the typed supp_fp_UniId property and by the Issupp_fp_UniIdNull and
        ''' Setsupp_fp_UniIdNull pair further down.
        ''' </summary>
        Public ReadOnly Property supp_fp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_fp_UniId
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) keeps Count out of the property grid and data-binding designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them. For
                ' example, 5 rows with 2 deleted but not yet accepted still give 5.
                Return Me.Rows.Count
            End Get
        End Property

    End Class

    Partial Public Class istSupplierRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed Integer access to supp_fp_UniId. An Integer cannot hold DBNull, so callers check
        ''' Issupp_fp_UniIdNull before reading.
        ''' </summary>
        Public Property supp_fp_UniId() As Integer
            Get
                Try
                    ' When the field holds DBNull, this CType throws InvalidCastException. The
                    ' Catch turns it into StrongTypingException, keeping the cast failure as the
                    ' inner exception.
                    Return CType(Me(Me.tableistSupplier.supp_fp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Assigning outside BeginEdit raises RowChanging and then RowChanged with Action
                ' Change. A handler that throws during RowChanging stops the assignment.
                Me(Me.tableistSupplier.supp_fp_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null returns True when the field holds DBNull in the row's current version. On
        ''' a row marked Deleted, it throws DeletedRowInaccessibleException instead of answering.
        ''' </summary>
        Public Function Issupp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_UniIdColumn)
        End Function

        ''' <summary>
        ''' Each Set...Null stores DBNull.Value in its column. Whether that is accepted depends on
        ''' the column's AllowDBNull setting, and a rejected value throws.
        ''' </summary>
        Public Sub Setsupp_UniIdNull()
            Me(Me.tableistSupplier.supp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_supptype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_supptype_UniIdColumn)
        End Function

        Public Sub Setsupp_supptype_UniIdNull()
            Me(Me.tableistSupplier.supp_supptype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_paymode_UniIdColumn)
        End Function

        Public Sub Setsupp_paymode_UniIdNull()
            Me(Me.tableistSupplier.supp_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_curr_UniIdColumn)
        End Function

        Public Sub Setsupp_curr_UniIdNull()
            Me(Me.tableistSupplier.supp_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_office_UniIdColumn)
        End Function

        Public Sub Setsupp_office_UniIdNull()
            Me(Me.tableistSupplier.supp_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_user_UniIdColumn)
        End Function

        Public Sub Setsupp_user_UniIdNull()
            Me(Me.tableistSupplier.supp_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_client_UniIdColumn)
        End Function

        Public Sub Setsupp_client_UniIdNull()
            Me(Me.tableistSupplier.supp_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_res_TechIdColumn)
        End Function

        Public Sub Setsupp_res_TechIdNull()
            Me(Me.tableistSupplier.supp_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_supp_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_supp_UniId_StornoColumn)
        End Function

        Public Sub Setsupp_supp_UniId_StornoNull()
            Me(Me.tableistSupplier.supp_supp_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_NumberColumn)
        End Function

        Public Sub Setsupp_NumberNull()
            Me(Me.tableistSupplier.supp_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_OriginalNumberNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_OriginalNumberColumn)
        End Function

        Public Sub Setsupp_OriginalNumberNull()
            Me(Me.tableistSupplier.supp_OriginalNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_NameNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_NameColumn)
        End Function

        Public Sub Setsupp_NameNull()
            Me(Me.tableistSupplier.supp_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PostCodeColumn)
        End Function

        Public Sub Setsupp_PostCodeNull()
            Me(Me.tableistSupplier.supp_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_CityNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CityColumn)
        End Function

        Public Sub Setsupp_CityNull()
            Me(Me.tableistSupplier.supp_CityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_AddressColumn)
        End Function

        Public Sub Setsupp_AddressNull()
            Me(Me.tableistSupplier.supp_AddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_country_UniIdColumn)
        End Function

        Public Sub Setsupp_country_UniIdNull()
            Me(Me.tableistSupplier.supp_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_MakeOutDateColumn)
        End Function

        Public Sub Setsupp_MakeOutDateNull()
            Me(Me.tableistSupplier.supp_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_OriginalMakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_OriginalMakeOutDateColumn)
        End Function

        Public Sub Setsupp_OriginalMakeOutDateNull()
            Me(Me.tableistSupplier.supp_OriginalMakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_FulFilmentDateColumn)
        End Function

        Public Sub Setsupp_FulFilmentDateNull()
            Me(Me.tableistSupplier.supp_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_DeadlineDateColumn)
        End Function

        Public Sub Setsupp_DeadlineDateNull()
            Me(Me.tableistSupplier.supp_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PaymentDateColumn)
        End Function

        Public Sub Setsupp_PaymentDateNull()
            Me(Me.tableistSupplier.supp_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_TripDateFromColumn)
        End Function

        Public Sub Setsupp_TripDateFromNull()
            Me(Me.tableistSupplier.supp_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_TripDateToColumn)
        End Function

        Public Sub Setsupp_TripDateToNull()
            Me(Me.tableistSupplier.supp_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each pair touches only its own column. Clearing supp_Price this way leaves
        ''' supp_PriceHUF, supp_NetPrice and the other amount columns as they were.
        ''' </summary>
        Public Function Issupp_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PriceColumn)
        End Function

        Public Sub Setsupp_PriceNull()
            Me(Me.tableistSupplier.supp_PriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PriceHUFColumn)
        End Function

        Public Sub Setsupp_PriceHUFNull()
            Me(Me.tableistSupplier.supp_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CurrRateFulFillColumn)
        End Function

        Public Sub Setsupp_CurrRateFulFillNull()
            Me(Me.tableistSupplier.supp_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CurrRatePaymentColumn)
        End Function

        Public Sub Setsupp_CurrRatePaymentNull()
            Me(Me.tableistSupplier.supp_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CommentHeaderColumn)
        End Function

        Public Sub Setsupp_CommentHeaderNull()
            Me(Me.tableistSupplier.supp_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_OriginalInvoicePdfFileNameNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_OriginalInvoicePdfFileNameColumn)
        End Function

        Public Sub Setsupp_OriginalInvoicePdfFileNameNull()
            Me(Me.tableistSupplier.supp_OriginalInvoicePdfFileNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PackageNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PackageColumn)
        End Function

        Public Sub Setsupp_PackageNull()
            Me(Me.tableistSupplier.supp_PackageColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_StornoDateColumn)
        End Function

        Public Sub Setsupp_StornoDateNull()
            Me(Me.tableistSupplier.supp_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_DeliveredColumn)
        End Function

        Public Sub Setsupp_DeliveredNull()
            Me(Me.tableistSupplier.supp_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_DeliveredDateColumn)
        End Function

        Public Sub Setsupp_DeliveredDateNull()
            Me(Me.tableistSupplier.supp_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PositionNumberColumn)
        End Function

        Public Sub Setsupp_PositionNumberNull()
            Me(Me.tableistSupplier.supp_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_GeneratedColumn)
        End Function

        Public Sub Setsupp_GeneratedNull()
            Me(Me.tableistSupplier.supp_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PremiumColumn)
        End Function

        Public Sub Setsupp_PremiumNull()
            Me(Me.tableistSupplier.supp_PremiumColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_VATClosedColumn)
        End Function

        Public Sub Setsupp_VATClosedNull()
            Me(Me.tableistSupplier.supp_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_office_TechId_CostNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_office_TechId_CostColumn)
        End Function

        Public Sub Setsupp_office_TechId_CostNull()
            Me(Me.tableistSupplier.supp_office_TechId_CostColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_VerifiedNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_VerifiedColumn)
        End Function

        Public Sub Setsupp_VerifiedNull()
            Me(Me.tableistSupplier.supp_VerifiedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_pretence_UniIdColumn)
        End Function

        Public Sub Setsupp_pretence_UniIdNull()
            Me(Me.tableistSupplier.supp_pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_DetailedNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_DetailedColumn)
        End Function

        Public Sub Setsupp_DetailedNull()
            Me(Me.tableistSupplier.supp_DetailedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_VAT_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_VAT_UniIdColumn)
        End Function

        Public Sub Setsupp_VAT_UniIdNull()
            Me(Me.tableistSupplier.supp_VAT_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_NetPriceColumn)
        End Function

        Public Sub Setsupp_NetPriceNull()
            Me(Me.tableistSupplier.supp_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_VATPriceColumn)
        End Function

        Public Sub Setsupp_VATPriceNull()
            Me(Me.tableistSupplier.supp_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PremiumPriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PremiumPriceColumn)
        End Function

        Public Sub Setsupp_PremiumPriceNull()
            Me(Me.tableistSupplier.supp_PremiumPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_confirmed_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_confirmed_user_TechIdColumn)
        End Function

        Public Sub Setsupp_confirmed_user_TechIdNull()
            Me(Me.tableistSupplier.supp_confirmed_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_ConfirmedDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_ConfirmedDateColumn)
        End Function

        Public Sub Setsupp_ConfirmedDateNull()
            Me(Me.tableistSupplier.supp_ConfirmedDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_VATDateColumn)
        End Function

        Public Sub Setsupp_VATDateNull()
            Me(Me.tableistSupplier.supp_VATDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_ContractPriceColumn)
        End Function

        Public Sub Setsupp_ContractPriceNull()
            Me(Me.tableistSupplier.supp_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_MainPassangerNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_MainPassangerColumn)
        End Function

        Public Sub Setsupp_MainPassangerNull()
            Me(Me.tableistSupplier.supp_MainPassangerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_CustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CustomerNameColumn)
        End Function

        Public Sub Setsupp_CustomerNameNull()
            Me(Me.tableistSupplier.supp_CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_CustomerPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CustomerPostCodeColumn)
        End Function

        Public Sub Setsupp_CustomerPostCodeNull()
            Me(Me.tableistSupplier.supp_CustomerPostCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_CustomerCityNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CustomerCityColumn)
        End Function

        Public Sub Setsupp_CustomerCityNull()
            Me(Me.tableistSupplier.supp_CustomerCityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_CustomerAddressNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CustomerAddressColumn)
        End Function

        Public Sub Setsupp_CustomerAddressNull()
            Me(Me.tableistSupplier.supp_CustomerAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_CustomerCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CustomerCountry_UniIdColumn)
        End Function

        Public Sub Setsupp_CustomerCountry_UniIdNull()
            Me(Me.tableistSupplier.supp_CustomerCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issupp_PenaltyNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PenaltyColumn)
        End Function

        Public Sub Setsupp_PenaltyNull()
            Me(Me.tableistSupplier.supp_PenaltyColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Pairs with the supp_fp_UniId property above. Whenever this returns True, that getter
        ''' throws StrongTypingException.
        ''' </summary>
        Public Function Issupp_fp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_fp_UniIdColumn)
        End Function

        ''' <summary>
        ''' After this call, reading supp_fp_UniId throws until an Integer is assigned to it again.
        ''' </summary>
        Public Sub Setsupp_fp_UniIdNull()
            Me(Me.tableistSupplier.supp_fp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the istSupplier typed events. They keep the row and action exactly as
    ''' passed to the constructor, and both are read-only.
    ''' </summary>
    Public Class istSupplierRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istSupplierRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The row stored is the live row object in the table, not a copy. A handler therefore sees
        ''' its values as they are at the moment it reads them.
        ''' </summary>
        Public Sub New(ByVal row As istSupplierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istSupplierRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Tells which change raised the event, for example Add, Change, Delete or Commit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler type for the four typed row events of istSupplierDetailDataTable.
    ''' </summary>
    Public Delegate Sub istSupplierDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istSupplierDetailRowChangeEvent)

    Partial Public Class istSupplierDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached columns listed in the order InitClass adds them. AddistSupplierDetailRow builds
        ''' its value array in this same order.
        ''' </summary>
        Private columnsuppdet_UniId As Global.System.Data.DataColumn
        Private columnsuppdet_supp_UniId As Global.System.Data.DataColumn
        Private columnsuppdet_VAT_UniId As Global.System.Data.DataColumn
        Private columnsuppdet_NetPrice As Global.System.Data.DataColumn
        Private columnsuppdet_VATPrice As Global.System.Data.DataColumn
        Private columnsuppdet_PositionNumber As Global.System.Data.DataColumn
        Private columnsuppdet_ReservationNumber As Global.System.Data.DataColumn
        Private columnsuppdet_Comment As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the detail table, its eight columns and its key constraint.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' SupplierDS.InitVars locates this table by this exact name after a Clone.
            Me.TableName = "istSupplierDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property suppdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_UniId
            End Get
        End Property

        Public ReadOnly Property suppdet_supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_supp_UniId
            End Get
        End Property

        Public ReadOnly Property suppdet_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_VAT_UniId
            End Get
        End Property

        Public ReadOnly Property suppdet_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_NetPrice
            End Get
        End Property

        Public ReadOnly Property suppdet_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_VATPrice
            End Get
        End Property

        Public ReadOnly Property suppdet_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_PositionNumber
            End Get
        End Property

        Public ReadOnly Property suppdet_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_ReservationNumber
            End Get
        End Property

        Public ReadOnly Property suppdet_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppdet_Comment
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer, so table(i) returns a typed row. i is the zero-based position in Rows,
        ''' and an index outside 0 to Count-1 throws IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istSupplierDetailRow
            Get
                Return CType(Me.Rows(index),istSupplierDetailRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by the On... overrides below, each after the base class has raised its untyped
        ''' event.
        ''' </summary>
        Public Event istSupplierDetailRowChanging As istSupplierDetailRowChangeEventHandler
        Public Event istSupplierDetailRowChanged As istSupplierDetailRowChangeEventHandler
        Public Event istSupplierDetailRowDeleting As istSupplierDetailRowChangeEventHandler
        Public Event istSupplierDetailRowDeleted As istSupplierDetailRowChangeEventHandler

        ''' <summary>
        ''' Adds a row obtained from NewistSupplierDetailRow. A row that already belongs to a table
        ''' is rejected with ArgumentException, and a duplicate suppdet_UniId throws
        ''' ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistSupplierDetailRow(ByVal row As istSupplierDetailRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. It returns the row so the caller can read the
        ''' suppdet_UniId the table assigned.
        ''' </summary>
        Public Overloads Function AddistSupplierDetailRow(ByVal suppdet_supp_UniId As Integer, ByVal suppdet_VAT_UniId As Integer, ByVal suppdet_NetPrice As Decimal, ByVal suppdet_VATPrice As Decimal, ByVal suppdet_PositionNumber As String, ByVal suppdet_ReservationNumber As String, ByVal suppdet_Comment As String) As istSupplierDetailRow
            Dim rowistSupplierDetailRow As istSupplierDetailRow = CType(Me.NewRow,istSupplierDetailRow)
            ' Slot order must match the column order set in InitClass. Nothing in slot 0 leaves
            ' suppdet_UniId to the auto-increment. Example: on a new table, passing 12, 3, 1000,
            ' 270, "P1", "R7", "x" gives a row with suppdet_UniId -1 and suppdet_supp_UniId 12.
            Dim columnValuesArray() As Object = New Object() {Nothing, suppdet_supp_UniId, suppdet_VAT_UniId, suppdet_NetPrice, suppdet_VATPrice, suppdet_PositionNumber, suppdet_ReservationNumber, suppdet_Comment}
            ' Values are checked against the column types here, while the row is still detached.
            ' If this throws, nothing has been added to the table.
            rowistSupplierDetailRow.ItemArray = columnValuesArray
            ' If adding fails, for example on a constraint violation, the table keeps its previous
            ' rows and the exception reaches the caller instead of a returned row.
            Me.Rows.Add(rowistSupplierDetailRow)
            Return rowistSupplierDetailRow
        End Function

        ''' <summary>
        ''' Looks up a row by its primary key value and returns Nothing when no row has that key.
        ''' </summary>
        Public Function FindBysuppdet_UniId(ByVal suppdet_UniId As Integer) As istSupplierDetailRow
            ' Rows.Find works because Constraint1 makes suppdet_UniId the primary key. With no
            ' primary key, it would throw MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object() {suppdet_UniId}),istSupplierDetailRow)
        End Function

        ''' <summary>
        ''' Lets For Each walk the rows in Rows order. Items come back typed as Object and need a
        ''' cast to istSupplierDetailRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Returns an empty table of this class with the same schema. Rows are not copied.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because the base Clone creates the copy through CreateInstance below.
            Dim cln As istSupplierDetailDataTable = CType(MyBase.Clone,istSupplierDetailDataTable)
            ' Re-points the column fields at the clone's own columns, so typed accessors on the
            ' clone's rows read and write the clone's columns.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base Clone and Copy call this, which is why they produce an
        ''' istSupplierDetailDataTable rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istSupplierDetailDataTable
        End Function

        ''' <summary>
        ''' Looks up each column again by name. A name not found in Columns leaves its field
        ''' Nothing, and any accessor indexing with that field then throws.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnsuppdet_UniId = MyBase.Columns("suppdet_UniId")
            Me.columnsuppdet_supp_UniId = MyBase.Columns("suppdet_supp_UniId")
            Me.columnsuppdet_VAT_UniId = MyBase.Columns("suppdet_VAT_UniId")
            Me.columnsuppdet_NetPrice = MyBase.Columns("suppdet_NetPrice")
            Me.columnsuppdet_VATPrice = MyBase.Columns("suppdet_VATPrice")
            Me.columnsuppdet_PositionNumber = MyBase.Columns("suppdet_PositionNumber")
            Me.columnsuppdet_ReservationNumber = MyBase.Columns("suppdet_ReservationNumber")
            Me.columnsuppdet_Comment = MyBase.Columns("suppdet_Comment")
        End Sub

        ''' <summary>
        ''' Adds the eight columns first, because their Add order fixes the positions ItemArray
        ''' relies on. It then adds the key constraint and the key column settings.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element makes the column a child element when the table is written as
            ' XML.
            Me.columnsuppdet_UniId = New Global.System.Data.DataColumn("suppdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_UniId)
            Me.columnsuppdet_supp_UniId = New Global.System.Data.DataColumn("suppdet_supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_supp_UniId)
            Me.columnsuppdet_VAT_UniId = New Global.System.Data.DataColumn("suppdet_VAT_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_VAT_UniId)
            Me.columnsuppdet_NetPrice = New Global.System.Data.DataColumn("suppdet_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_NetPrice)
            Me.columnsuppdet_VATPrice = New Global.System.Data.DataColumn("suppdet_VATPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_VATPrice)
            Me.columnsuppdet_PositionNumber = New Global.System.Data.DataColumn("suppdet_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_PositionNumber)
            Me.columnsuppdet_ReservationNumber = New Global.System.Data.DataColumn("suppdet_ReservationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_ReservationNumber)
            Me.columnsuppdet_Comment = New Global.System.Data.DataColumn("suppdet_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppdet_Comment)
            ' The third argument, True, makes Constraint1 the table's primary key.
            ' FindBysuppdet_UniId depends on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsuppdet_UniId}, true))
            Me.columnsuppdet_UniId.AutoIncrement = true
            ' With seed -1 and step -1, new rows get keys -1, -2, -3 and so on. For example, the
            ' first row added gets -1 and the second gets -2, keeping these keys apart from
            ' positive keys loaded alongside them.
            Me.columnsuppdet_UniId.AutoIncrementSeed = -1
            Me.columnsuppdet_UniId.AutoIncrementStep = -1
            ' A key column may not hold DBNull. That is why the suppdet_UniId getter has no DBNull
            ' handling and there is no Issuppdet_UniIdNull.
            Me.columnsuppdet_UniId.AllowDBNull = false
            Me.columnsuppdet_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row with default values and the next auto-increment key already
        ''' filled in. It joins the table only through AddistSupplierDetailRow or Rows.Add.
        ''' </summary>
        Public Function NewistSupplierDetailRow() As istSupplierDetailRow
            Return CType(Me.NewRow,istSupplierDetailRow)
        End Function

        ''' <summary>
        ''' NewRow calls this override. Returning istSupplierDetailRow here makes every row of this
        ''' table the typed class, so the casts in Item, NewistSupplierDetailRow and the event
        ''' overrides hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istSupplierDetailRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class this table holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istSupplierDetailRow)
        End Function

        ''' <summary>
        ''' The base call raises the untyped RowChanged event first. The typed event follows with
        ''' the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istSupplierDetailRowChanged(Me, New istSupplierDetailRowChangeEvent(CType(e.Row,istSupplierDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the change is applied. An exception thrown by a handler propagates out of
        ''' the assignment or Add and stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istSupplierDetailRowChanging(Me, New istSupplierDetailRowChangeEvent(CType(e.Row,istSupplierDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs after the row is marked Deleted. Reading its current values inside a handler throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istSupplierDetailRowDeleted(Me, New istSupplierDetailRowChangeEvent(CType(e.Row,istSupplierDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the delete, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istSupplierDetailRowDeleting(Me, New istSupplierDetailRowChangeEvent(CType(e.Row,istSupplierDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted. As a result,
        ''' GetChanges and a data adapter see no deletion for it.
        ''' </summary>
        Public Sub RemoveistSupplierDetailRow(ByVal row As istSupplierDetailRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istSupplierDetailRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once by the constructor and used by every accessor in this row.
        ''' </summary>
        Private tableistSupplierDetail As istSupplierDetailDataTable

        ''' <summary>
        ''' Friend, so rows are built only through NewRowFromBuilder, which the table calls from
        ''' NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already linked the row to its table, so Me.Table is set by this
            ' point. Casting once here saves a cast in each accessor.
            Me.tableistSupplierDetail = CType(Me.Table,istSupplierDetailDataTable)
        End Sub

        ''' <summary>
        ''' Key property with no DBNull handling, since the column forbids null. Assigning a key
        ''' that another row already has throws ConstraintException under Constraint1.
        ''' </summary>
        Public Property suppdet_UniId() As Integer
            Get
                Return CType(Me(Me.tableistSupplierDetail.suppdet_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistSupplierDetail.suppdet_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This and the following getters wrap the DBNull cast failure in StrongTypingException.
        ''' Callers check the matching Is...Null method first.
        ''' </summary>
        Public Property suppdet_supp_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistSupplierDetail.suppdet_supp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistSupplierDetail.suppdet_supp_UniIdColumn) = value
            End Set
        End Property

        Public Property suppdet_VAT_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistSupplierDetail.suppdet_VAT_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistSupplierDetail.suppdet_VAT_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: a row added with NetPrice 1000 returns 1000 here. After
        ''' Setsuppdet_NetPriceNull, the same read throws StrongTypingException.
        ''' </summary>
        Public Property suppdet_NetPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistSupplierDetail.suppdet_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistSupplierDetail.suppdet_NetPriceColumn) = value
            End Set
        End Property

        Public Property suppdet_VATPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistSupplierDetail.suppdet_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistSupplierDetail.suppdet_VATPriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty string is a stored value and reads back as "". Only DBNull makes this getter
        ''' throw.
        ''' </summary>
        Public Property suppdet_PositionNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplierDetail.suppdet_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistSupplierDetail.suppdet_PositionNumberColumn) = value
            End Set
        End Property

        Public Property suppdet_ReservationNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplierDetail.suppdet_ReservationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistSupplierDetail.suppdet_ReservationNumberColumn) = value
            End Set
        End Property

        Public Property suppdet_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplierDetail.suppdet_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistSupplierDetail.suppdet_CommentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Columns other than suppdet_UniId keep the default AllowDBNull of True. Each one
        ''' therefore gets an Is...Null and Set...Null pair.
        ''' </summary>
        Public Function Issuppdet_supp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplierDetail.suppdet_supp_UniIdColumn)
        End Function

        ''' <summary>
        ''' Storing DBNull here is accepted, since this column allows nulls.
        ''' </summary>
        Public Sub Setsuppdet_supp_UniIdNull()
            Me(Me.tableistSupplierDetail.suppdet_supp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issuppdet_VAT_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplierDetail.suppdet_VAT_UniIdColumn)
        End Function

        Public Sub Setsuppdet_VAT_UniIdNull()
            Me(Me.tableistSupplierDetail.suppdet_VAT_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issuppdet_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplierDetail.suppdet_NetPriceColumn)
        End Function

        Public Sub Setsuppdet_NetPriceNull()
            Me(Me.tableistSupplierDetail.suppdet_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issuppdet_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplierDetail.suppdet_VATPriceColumn)
        End Function

        Public Sub Setsuppdet_VATPriceNull()
            Me(Me.tableistSupplierDetail.suppdet_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issuppdet_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistSupplierDetail.suppdet_PositionNumberColumn)
        End Function

        Public Sub Setsuppdet_PositionNumberNull()
            Me(Me.tableistSupplierDetail.suppdet_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issuppdet_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableistSupplierDetail.suppdet_ReservationNumberColumn)
        End Function

        Public Sub Setsuppdet_ReservationNumberNull()
            Me(Me.tableistSupplierDetail.suppdet_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Issuppdet_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistSupplierDetail.suppdet_CommentColumn)
        End Function

        ''' <summary>
        ''' After this call, reading suppdet_Comment throws StrongTypingException until a String is
        ''' assigned again.
        ''' </summary>
        Public Sub Setsuppdet_CommentNull()
            Me(Me.tableistSupplierDetail.suppdet_CommentColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the istSupplierDetail typed events. They hold the live row and the
    ''' DataRowAction passed by the On... overrides.
    ''' </summary>
    Public Class istSupplierDetailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istSupplierDetailRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row reference as given. The cast to istSupplierDetailRow is done by the
        ''' caller, in the table's On... overrides.
        ''' </summary>
        Public Sub New(ByVal row As istSupplierDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istSupplierDetailRow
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
