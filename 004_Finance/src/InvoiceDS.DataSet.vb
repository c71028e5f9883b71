Option Strict Off
Option Explicit On

Partial Public Class InvoiceDS
    Inherits Global.System.Data.DataSet

    Private tableistCenter As istCenterDataTable
    Private tableistInvoice As istInvoiceDataTable
    Private tableistClient As istClientDataTable
    Private tableistCountry As istCountryDataTable
    Private tableistCurrency As istCurrencyDataTable
    Private tableistPaymentMode As istPaymentModeDataTable
    Private tableistVAT As istVATDataTable
    Private tableistUser As istUserDataTable
    Private tableistInvoiceDetail As istInvoiceDetailDataTable
    Private tableistInvoiceVAT As istInvoiceVATDataTable

    ''' <summary>
    ''' Builds the empty schema: InitClass creates and registers all ten typed tables between
    ''' BeginInit and EndInit, so a fresh InvoiceDS has every table with no rows.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup so the dataset treats table creation as
        ' one initialization step; InitClass must stay between them.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes a designer serialize the table's contents rather than a reference
    ''' to it. The same attribute is repeated on each table property below.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCenter() As istCenterDataTable
        Get
            ' Returns the cached field, not a lookup in Tables by name, so the value is only
            ' correct while the field matches the table the dataset holds; Clone relies on
            ' InitVars to keep it so.
            Return Me.tableistCenter
        End Get
    End Property

    ''' <summary>
    ''' Typed entry point for the invoice header table. Its rows are cast to istInvoiceRow by the
    ''' table's own indexer.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istInvoice() As istInvoiceDataTable
        Get
            ' After Clone this returns the clone's own istInvoice table only because InitVars
            ' reassigned the field from the clone's Tables collection.
            Return Me.tableistInvoice
        End Get
    End Property

    ''' <summary>
    ''' Client lookup table with four columns: two integers and two strings.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClient() As istClientDataTable
        Get
            ' Returns Nothing only if the field was never set, which the constructor's InitClass
            ' rules out for a directly constructed dataset.
            Return Me.tableistClient
        End Get
    End Property

    ''' <summary>
    ''' Country lookup table holding an integer key and a name column.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property

    ''' <summary>
    ''' Currency lookup table holding an integer key and a name column.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property

    ''' <summary>
    ''' Payment mode lookup table holding an integer key and a name column.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPaymentMode() As istPaymentModeDataTable
        Get
            Return Me.tableistPaymentMode
        End Get
    End Property

    ''' <summary>
    ''' VAT table whose vat_Multiply column is typed Decimal.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istVAT() As istVATDataTable
        Get
            Return Me.tableistVAT
        End Get
    End Property

    ''' <summary>
    ''' User table keyed by user_TechId rather than a UniId column.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    ''' <summary>
    ''' Invoice line table, the first of the two tables here that carries a primary key
    ''' (invdet_UniId) with negative auto-increment values.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istInvoiceDetail() As istInvoiceDetailDataTable
        Get
            ' Rows reached through this table can be found by key with FindByinvdet_UniId, because
            ' InitClass of the table declares that key as the primary key.
            Return Me.tableistInvoiceDetail
        End Get
    End Property

    ''' <summary>
    ''' Per-invoice VAT summary table, which also has an auto-incrementing primary key
    ''' (invvat_UniId).
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istInvoiceVAT() As istInvoiceVATDataTable
        Get
            ' Like the other table properties, this returns the field set by InitClass or
            ' InitVars.
            Return Me.tableistInvoiceVAT
        End Get
    End Property

    ''' <summary>
    ''' Overrides Clone so the copy's cached table fields point at the copy's own tables; the base
    ''' Clone copies the schema only, so the result has the same tables and columns but no rows.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone creates an instance of the runtime type, so the cast to InvoiceDS succeeds;
        ' the cloned tables are new objects, not the ones this instance's fields hold.
        Dim cln As InvoiceDS = CType(MyBase.Clone,InvoiceDS)
        ' Without this call the clone's typed properties would still return the original dataset's
        ' tables, and edits through them would change the wrong dataset.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds every cached table field by looking the table up by name in the base Tables
    ''' collection, then asks each found table to rebind its own column fields. Clone is the caller
    ''' shown here; it must run after the tables exist in the collection.
    ''' </summary>
    Friend Sub InitVars()
        ' The name string must equal the TableName the table's constructor sets. If no table has
        ' that name the lookup yields Nothing; if a table has the name but is not an
        ' istCenterDataTable, CType throws InvalidCastException.
        Me.tableistCenter = CType(MyBase.Tables("istCenter"),istCenterDataTable)
        ' Guards against a missing table: the field then stays Nothing and its column rebinding is
        ' skipped instead of failing with a null reference.
        If (Not (Me.tableistCenter) Is Nothing) Then
            ' Rebinds the table's cached column fields to the columns the cloned table really
            ' holds.
            Me.tableistCenter.InitVars
        End If
        ' Same name-based rebinding for the invoice header table; the string must stay in step
        ' with the TableName set in istInvoiceDataTable's constructor.
        Me.tableistInvoice = CType(MyBase.Tables("istInvoice"),istInvoiceDataTable)
        If (Not (Me.tableistInvoice) Is Nothing) Then
            Me.tableistInvoice.InitVars
        End If
        ' Rebinds the client table by name; its column rebinding then reads four columns by name.
        Me.tableistClient = CType(MyBase.Tables("istClient"),istClientDataTable)
        If (Not (Me.tableistClient) Is Nothing) Then
            Me.tableistClient.InitVars
        End If
        ' Rebinds the country table, then its two column fields.
        Me.tableistCountry = CType(MyBase.Tables("istCountry"),istCountryDataTable)
        If (Not (Me.tableistCountry) Is Nothing) Then
            Me.tableistCountry.InitVars
        End If
        ' Rebinds the currency table, then its two column fields.
        Me.tableistCurrency = CType(MyBase.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
        ' Rebinds the payment mode table, then its two column fields.
        Me.tableistPaymentMode = CType(MyBase.Tables("istPaymentMode"),istPaymentModeDataTable)
        If (Not (Me.tableistPaymentMode) Is Nothing) Then
            Me.tableistPaymentMode.InitVars
        End If
        ' Rebinds the VAT table, then its four column fields.
        Me.tableistVAT = CType(MyBase.Tables("istVAT"),istVATDataTable)
        If (Not (Me.tableistVAT) Is Nothing) Then
            Me.tableistVAT.InitVars
        End If
        ' Rebinds the user table, then its two column fields.
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        ' Rebinds the invoice line table. Its primary key and auto-increment settings come across
        ' with the cloned schema, so only the cached fields need resetting.
        Me.tableistInvoiceDetail = CType(MyBase.Tables("istInvoiceDetail"),istInvoiceDetailDataTable)
        If (Not (Me.tableistInvoiceDetail) Is Nothing) Then
            Me.tableistInvoiceDetail.InitVars
        End If
        ' Rebinds the VAT summary table, the last of the ten, in the same order InitClass adds
        ' them.
        Me.tableistInvoiceVAT = CType(MyBase.Tables("istInvoiceVAT"),istInvoiceVATDataTable)
        If (Not (Me.tableistInvoiceVAT) Is Nothing) Then
            Me.tableistInvoiceVAT.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset-level properties, then creates each typed table and adds it to Tables. Each
    ''' field is assigned before Add, so the field and the collection entry refer to the same table
    ''' object. Called once from the constructor.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the dataset is written to or read from
        ' XML.
        Me.DataSetName = "InvoiceDS"
        ' An empty Prefix means the XML written for this dataset uses no namespace prefix.
        Me.Prefix = ""
        ' Sets the XML namespace used when the dataset is serialized; reading XML against a
        ' different namespace may not map onto these tables.
        Me.Namespace = "http://www.tempuri.org/InvoiceDS.xsd"
        ' A fixed Hungarian culture, so string comparison and sorting inside the dataset do not
        ' depend on the culture of the machine it runs on; tables added afterwards take this
        ' Locale.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, a change that breaks a unique or primary key constraint (such
        ' as a duplicate invdet_UniId) throws at the time of the change instead of being deferred.
        Me.EnforceConstraints = true
        ' Creates the center table; its constructor has already built its columns before it is
        ' added here.
        Me.tableistCenter = New istCenterDataTable
        ' Adding the table makes it part of the dataset, so Clone, XML reading and InitVars can
        ' find it under its TableName.
        MyBase.Tables.Add(Me.tableistCenter)
        ' The tables are added in a fixed order; the Tables collection index of each table follows
        ' it.
        Me.tableistInvoice = New istInvoiceDataTable
        MyBase.Tables.Add(Me.tableistInvoice)
        Me.tableistClient = New istClientDataTable
        MyBase.Tables.Add(Me.tableistClient)
        Me.tableistCountry = New istCountryDataTable
        MyBase.Tables.Add(Me.tableistCountry)
        Me.tableistCurrency = New istCurrencyDataTable
        MyBase.Tables.Add(Me.tableistCurrency)
        Me.tableistPaymentMode = New istPaymentModeDataTable
        MyBase.Tables.Add(Me.tableistPaymentMode)
        Me.tableistVAT = New istVATDataTable
        MyBase.Tables.Add(Me.tableistVAT)
        Me.tableistUser = New istUserDataTable
        MyBase.Tables.Add(Me.tableistUser)
        ' The invoice line table arrives with its primary key constraint already in place from its
        ' own InitClass.
        Me.tableistInvoiceDetail = New istInvoiceDetailDataTable
        MyBase.Tables.Add(Me.tableistInvoiceDetail)
        ' The VAT summary table is the last one added, so it sits at Tables index 9.
        Me.tableistInvoiceVAT = New istInvoiceVATDataTable
        MyBase.Tables.Add(Me.tableistInvoiceVAT)
    End Sub

    ''' <summary>
    ''' Signature for the typed row events of the center table; the event argument carries the row
    ''' as an istCenterRow.
    ''' </summary>
    Public Delegate Sub istCenterRowChangeEventHandler(ByVal sender As Object, ByVal e As istCenterRowChangeEvent)

    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable


        ''' <summary>
        ''' Sets TableName before building the columns. That name is the key InvoiceDS.InitVars uses
        ''' to find this table, so renaming it here without changing that lookup leaves the field
        ''' Nothing after Clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCenter"
            ' BeginInit and EndInit bracket InitClass so column creation is treated as one
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Exposes the cached column object so callers can index rows or build expressions without
        ''' looking the column up by name each time.
        ''' </summary>
        Public ReadOnly Property center_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Name
            End Get
        End Property

        ''' <summary>
        ''' Column accessors for the center table follow one pattern: each returns a field that
        ''' column setup or rebinding assigns.
        ''' </summary>
        Public ReadOnly Property center_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PostCode
            End Get
        End Property

        Public ReadOnly Property center_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_City
            End Get
        End Property

        Public ReadOnly Property center_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Address
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached country column of the center table, or Nothing if that field was
        ''' never bound.
        ''' </summary>
        Public ReadOnly Property center_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Country
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached billing post code column of the center table.
        ''' </summary>
        Public ReadOnly Property center_BillPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BillPostCode
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids through Browsable(false); the value is only a pass-through
        ''' count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection, including rows marked Deleted that have
                ' not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

    End Class

    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Writes DBNull into the column, which marks the value as missing; a later
        ''' Iscenter_inv_PriceIsZeroNull call then returns True.
        ''' </summary>
        Public Sub Setcenter_inv_PriceIsZeroNull()
            Me(Me.tableistCenter.center_inv_PriceIsZeroColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the row holds DBNull in this column. Checking this first avoids the exception
        ''' a typed read of a DBNull value raises.
        ''' </summary>
        Public Function Iscenter_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_trag_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clears the value by storing Convert.DBNull; the write goes through the row indexer, so
        ''' row change events fire for it.
        ''' </summary>
        Public Sub Setcenter_trag_UniIdNull()
            Me(Me.tableistCenter.center_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the text column; a stored empty string is not DBNull, so for that value
        ''' this returns False.
        ''' </summary>
        Public Function Iscenter_XAirplusTextOnInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_XAirplusTextOnInvoiceColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in the text column, distinct from an empty string.
        ''' </summary>
        Public Sub Setcenter_XAirplusTextOnInvoiceNull()
            Me(Me.tableistCenter.center_XAirplusTextOnInvoiceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test used before reading the visibility column as a typed value.
        ''' </summary>
        Public Function Iscenter_VATDetailVisibleNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VATDetailVisibleColumn)
        End Function

        ''' <summary>
        ''' Resets the visibility column to DBNull; the column then counts as unset and no longer
        ''' holds False.
        ''' </summary>
        Public Sub Setcenter_VATDetailVisibleNull()
            Me(Me.tableistCenter.center_VATDetailVisibleColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for center table row events: the typed row plus the DataRowAction (such as
    ''' Add, Change or Delete) that triggered it.
    ''' </summary>
    Public Class istCenterRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row is stored as passed; the event does not copy it, so handlers see the live row.
        ''' </summary>
        Private eventRow As istCenterRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Captures the row and action; both are read-only afterwards through the properties below.
        ''' </summary>
        Public Sub New(ByVal row As istCenterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Gives handlers the affected row already typed as istCenterRow.
        ''' </summary>
        Public ReadOnly Property Row() As istCenterRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Tells handlers what kind of change happened, for example Add, Change, Delete or Commit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature for the four typed row events of the invoice header table.
    ''' </summary>
    Public Delegate Sub istInvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As istInvoiceRowChangeEvent)

    Partial Public Class istInvoiceDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' One cached DataColumn per invoice header column. The InitVars method below binds each
        ''' field to the column with the matching name.
        ''' </summary>
        Private columninv_UniId As Global.System.Data.DataColumn
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        Private columninv_paymode_UniId As Global.System.Data.DataColumn
        Private columninv_curr_UniId As Global.System.Data.DataColumn
        Private columninv_office_UniId As Global.System.Data.DataColumn
        Private columninv_center_UniId As Global.System.Data.DataColumn
        Private columninv_user_UniId As Global.System.Data.DataColumn
        Private columninv_client_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Cached column for inv_res_TechId, rebound by exact name in InitVars.
        ''' </summary>
        Private columninv_res_TechId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Two columns hold further inv_UniId values (Storno and Correction); the table itself adds
        ''' no constraint or relation linking them.
        ''' </summary>
        Private columninv_inv_UniId_Storno As Global.System.Data.DataColumn
        Private columninv_inv_UniId_Correction As Global.System.Data.DataColumn
        Private columninv_country_UniId As Global.System.Data.DataColumn
        Private columninv_Number As Global.System.Data.DataColumn
        Private columninv_Name As Global.System.Data.DataColumn
        Private columninv_PostCode As Global.System.Data.DataColumn
        Private columninv_City As Global.System.Data.DataColumn
        Private columninv_Address As Global.System.Data.DataColumn
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        Private columninv_FulFilmentDate As Global.System.Data.DataColumn
        Private columninv_DeadlineDate As Global.System.Data.DataColumn
        Private columninv_PaymentDate As Global.System.Data.DataColumn
        Private columninv_TripDateFrom As Global.System.Data.DataColumn
        Private columninv_TripDateTo As Global.System.Data.DataColumn
        ''' <summary>
        ''' inv_Price and inv_PriceHUF are separate columns; nothing in this table derives one from
        ''' the other.
        ''' </summary>
        Private columninv_Price As Global.System.Data.DataColumn
        Private columninv_PriceHUF As Global.System.Data.DataColumn
        ''' <summary>
        ''' The two rate columns (CurrRateFulFill and CurrRatePayment) are stored separately; no
        ''' expression in this table computes them.
        ''' </summary>
        Private columninv_CurrRateFulFill As Global.System.Data.DataColumn
        Private columninv_CurrRatePayment As Global.System.Data.DataColumn
        Private columninv_CommentHeader As Global.System.Data.DataColumn
        Private columninv_CommentFooter As Global.System.Data.DataColumn
        Private columninv_Printed As Global.System.Data.DataColumn
        Private columninv_PrintCount As Global.System.Data.DataColumn
        Private columninv_Package As Global.System.Data.DataColumn
        Private columninv_StornoDate As Global.System.Data.DataColumn
        Private columninv_Delivered As Global.System.Data.DataColumn
        Private columninv_DeliveredDate As Global.System.Data.DataColumn
        Private columninv_ContractPrice As Global.System.Data.DataColumn
        Private columninv_PositionNumber As Global.System.Data.DataColumn
        Private columninv_Generated As Global.System.Data.DataColumn
        Private columninv_ReportFile As Global.System.Data.DataColumn
        Private columninv_Premium As Global.System.Data.DataColumn
        Private columninv_lang_UniId As Global.System.Data.DataColumn
        Private columninv_client_UniId_Agent As Global.System.Data.DataColumn
        Private columninv_VATClosed As Global.System.Data.DataColumn
        Private columninv_ReservationNumber As Global.System.Data.DataColumn
        Private columninv_PremiumInvoiceReceived As Global.System.Data.DataColumn
        ''' <summary>
        ''' The only two column fields without the inv_ prefix are ClientAgentName and KiallitoNeve;
        ''' InitVars binds them by those exact names.
        ''' </summary>
        Private columnClientAgentName As Global.System.Data.DataColumn
        Private columninv_VATDate As Global.System.Data.DataColumn
        ''' <summary>
        ''' Cached column for inv_Ts; Isinv_TsNull and Setinv_TsNull below read and write it through
        ''' the matching property.
        ''' </summary>
        Private columninv_Ts As Global.System.Data.DataColumn
        ''' <summary>
        ''' Bound to the column named KiallitoNeve; the row class offers null test and clear methods
        ''' for it.
        ''' </summary>
        Private columnKiallitoNeve As Global.System.Data.DataColumn
        Private columninv_AdvanceSum As Global.System.Data.DataColumn
        Private columninv_Discount As Global.System.Data.DataColumn
        Private columninv_Exported As Global.System.Data.DataColumn
        Private columninv_bankacc_UniId As Global.System.Data.DataColumn
        Private columninv_Penalty As Global.System.Data.DataColumn
        Private columninv_GrossMargin As Global.System.Data.DataColumn
        ''' <summary>
        ''' Typed counterpart of the base RowChanging event for this table, declared with the
        ''' invoice row event delegate.
        ''' </summary>
        Public Event istInvoiceRowChanging As istInvoiceRowChangeEventHandler
        ''' <summary>
        ''' Typed counterpart of the base RowChanged event, declared with the same delegate.
        ''' </summary>
        Public Event istInvoiceRowChanged As istInvoiceRowChangeEventHandler
        ''' <summary>
        ''' Typed counterpart of the base RowDeleting event.
        ''' </summary>
        Public Event istInvoiceRowDeleting As istInvoiceRowChangeEventHandler
        ''' <summary>
        ''' Typed counterpart of the base RowDeleted event.
        ''' </summary>
        Public Event istInvoiceRowDeleted As istInvoiceRowChangeEventHandler

        ''' <summary>
        ''' Sets TableName to the name InvoiceDS.InitVars looks up, then runs InitClass inside
        ''' BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istInvoice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column accessors in this table return the fields InitVars assigns. Each returns Nothing
        ''' if the table has no column of the expected name.
        ''' </summary>
        Public ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached inv_UniId column; the row methods Isinv_UniIdNull and
                ' Setinv_UniIdNull use it.
                Return Me.columninv_UniId
            End Get
        End Property

        Public ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property

        Public ReadOnly Property inv_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paymode_UniId
            End Get
        End Property

        Public ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property

        Public ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property

        ''' <summary>
        ''' The center key column; Isinv_center_UniIdNull and Setinv_center_UniIdNull in the row
        ''' class go through this accessor.
        ''' </summary>
        Public ReadOnly Property inv_center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_center_UniId
            End Get
        End Property

        Public ReadOnly Property inv_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_user_UniId
            End Get
        End Property

        Public ReadOnly Property inv_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId
            End Get
        End Property

        Public ReadOnly Property inv_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_res_TechId
            End Get
        End Property

        Public ReadOnly Property inv_inv_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property

        Public ReadOnly Property inv_inv_UniId_CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property

        Public ReadOnly Property inv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_country_UniId
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the inv_Number column.
        ''' </summary>
        Public ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property

        Public ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property

        Public ReadOnly Property inv_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PostCode
            End Get
        End Property

        Public ReadOnly Property inv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_City
            End Get
        End Property

        Public ReadOnly Property inv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Address
            End Get
        End Property

        Public ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property

        Public ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property

        Public ReadOnly Property inv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeadlineDate
            End Get
        End Property

        Public ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property

        Public ReadOnly Property inv_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateFrom
            End Get
        End Property

        Public ReadOnly Property inv_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateTo
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the inv_Price column.
        ''' </summary>
        Public ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property

        Public ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property

        Public ReadOnly Property inv_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRateFulFill
            End Get
        End Property

        Public ReadOnly Property inv_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRatePayment
            End Get
        End Property

        Public ReadOnly Property inv_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentHeader
            End Get
        End Property

        Public ReadOnly Property inv_CommentFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentFooter
            End Get
        End Property

        Public ReadOnly Property inv_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Printed
            End Get
        End Property

        Public ReadOnly Property inv_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PrintCount
            End Get
        End Property

        Public ReadOnly Property inv_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Package
            End Get
        End Property

        Public ReadOnly Property inv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_StornoDate
            End Get
        End Property

        Public ReadOnly Property inv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property

        Public ReadOnly Property inv_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeliveredDate
            End Get
        End Property

        Public ReadOnly Property inv_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property

        Public ReadOnly Property inv_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PositionNumber
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the inv_Generated column; its null state is handled by Isinv_GeneratedNull
        ''' and Setinv_GeneratedNull.
        ''' </summary>
        Public ReadOnly Property inv_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Generated
            End Get
        End Property

        Public ReadOnly Property inv_ReportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReportFile
            End Get
        End Property

        Public ReadOnly Property inv_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Premium
            End Get
        End Property

        Public ReadOnly Property inv_lang_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_lang_UniId
            End Get
        End Property

        Public ReadOnly Property inv_client_UniId_AgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId_Agent
            End Get
        End Property

        Public ReadOnly Property inv_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATClosed
            End Get
        End Property

        Public ReadOnly Property inv_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReservationNumber
            End Get
        End Property

        Public ReadOnly Property inv_PremiumInvoiceReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PremiumInvoiceReceived
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached ClientAgentName column, bound by that name without the inv_ prefix.
        ''' </summary>
        Public ReadOnly Property ClientAgentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientAgentName
            End Get
        End Property

        Public ReadOnly Property inv_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATDate
            End Get
        End Property

        Public ReadOnly Property inv_TsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Ts
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached KiallitoNeve column.
        ''' </summary>
        Public ReadOnly Property KiallitoNeveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiallitoNeve
            End Get
        End Property

        Public ReadOnly Property inv_AdvanceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_AdvanceSum
            End Get
        End Property

        Public ReadOnly Property inv_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Discount
            End Get
        End Property

        Public ReadOnly Property inv_ExportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Exported
            End Get
        End Property

        Public ReadOnly Property inv_bankacc_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_bankacc_UniId
            End Get
        End Property

        Public ReadOnly Property inv_PenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Penalty
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the last cached column, inv_GrossMargin.
        ''' </summary>
        Public ReadOnly Property inv_GrossMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_GrossMargin
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) keeps Count out of property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows in the Deleted state until their changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer, so table(i) yields a typed row. An index outside 0 to Count-1 throws
        ''' from the Rows indexer, and a row that is not an istInvoiceRow fails the CType.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInvoiceRow
            Get
                ' The cast succeeds for rows this table created, since those are built as
                ' istInvoiceRow.
                Return CType(Me.Rows(index),istInvoiceRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds an existing row. The row must be detached and built for this table; adding a row
        ''' that already belongs to a table throws from Rows.Add.
        ''' </summary>
        Public Overloads Sub AddistInvoiceRow(ByVal row As istInvoiceRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the base Rows collection. Items come out as DataRow objects, so For Each with
        ''' an istInvoiceRow variable casts each item.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Clones the schema, then rebinds the cached column fields so the clone's accessors point
        ''' at its own columns and not at this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance, which is why the result
            ' can be cast to istInvoiceDataTable.
            Dim cln As istInvoiceDataTable = CType(MyBase.Clone,istInvoiceDataTable)
            ' Without this the clone's column properties would return this table's columns, and
            ' indexing the clone's rows with them would fail.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create a new table of this typed class for Clone and Copy instead of
        ''' a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istInvoiceDataTable
        End Function

        ''' <summary>
        ''' Rebinds every cached column field by name from the base Columns collection. A name with
        ''' no matching column leaves that field Nothing, so the column accessor and row methods
        ''' using it fail at use.
        ''' </summary>
        Friend Sub InitVars()
            ' Each name string must equal the column's actual ColumnName exactly, or the field is
            ' set to Nothing.
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columninv_invtype_UniId = MyBase.Columns("inv_invtype_UniId")
            Me.columninv_paymode_UniId = MyBase.Columns("inv_paymode_UniId")
            Me.columninv_curr_UniId = MyBase.Columns("inv_curr_UniId")
            Me.columninv_office_UniId = MyBase.Columns("inv_office_UniId")
            Me.columninv_center_UniId = MyBase.Columns("inv_center_UniId")
            Me.columninv_user_UniId = MyBase.Columns("inv_user_UniId")
            Me.columninv_client_UniId = MyBase.Columns("inv_client_UniId")
            Me.columninv_res_TechId = MyBase.Columns("inv_res_TechId")
            Me.columninv_inv_UniId_Storno = MyBase.Columns("inv_inv_UniId_Storno")
            Me.columninv_inv_UniId_Correction = MyBase.Columns("inv_inv_UniId_Correction")
            Me.columninv_country_UniId = MyBase.Columns("inv_country_UniId")
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columninv_Name = MyBase.Columns("inv_Name")
            Me.columninv_PostCode = MyBase.Columns("inv_PostCode")
            Me.columninv_City = MyBase.Columns("inv_City")
            Me.columninv_Address = MyBase.Columns("inv_Address")
            Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
            ' The spelling inv_FulFilmentDate must match the real column name exactly, because the
            ' lookup compares names.
            Me.columninv_FulFilmentDate = MyBase.Columns("inv_FulFilmentDate")
            Me.columninv_DeadlineDate = MyBase.Columns("inv_DeadlineDate")
            Me.columninv_PaymentDate = MyBase.Columns("inv_PaymentDate")
            Me.columninv_TripDateFrom = MyBase.Columns("inv_TripDateFrom")
            Me.columninv_TripDateTo = MyBase.Columns("inv_TripDateTo")
            Me.columninv_Price = MyBase.Columns("inv_Price")
            Me.columninv_PriceHUF = MyBase.Columns("inv_PriceHUF")
            Me.columninv_CurrRateFulFill = MyBase.Columns("inv_CurrRateFulFill")
            Me.columninv_CurrRatePayment = MyBase.Columns("inv_CurrRatePayment")
            Me.columninv_CommentHeader = MyBase.Columns("inv_CommentHeader")
            Me.columninv_CommentFooter = MyBase.Columns("inv_CommentFooter")
            Me.columninv_Printed = MyBase.Columns("inv_Printed")
            Me.columninv_PrintCount = MyBase.Columns("inv_PrintCount")
            Me.columninv_Package = MyBase.Columns("inv_Package")
            Me.columninv_StornoDate = MyBase.Columns("inv_StornoDate")
            Me.columninv_Delivered = MyBase.Columns("inv_Delivered")
            Me.columninv_DeliveredDate = MyBase.Columns("inv_DeliveredDate")
            Me.columninv_ContractPrice = MyBase.Columns("inv_ContractPrice")
            Me.columninv_PositionNumber = MyBase.Columns("inv_PositionNumber")
            Me.columninv_Generated = MyBase.Columns("inv_Generated")
            Me.columninv_ReportFile = MyBase.Columns("inv_ReportFile")
            Me.columninv_Premium = MyBase.Columns("inv_Premium")
            Me.columninv_lang_UniId = MyBase.Columns("inv_lang_UniId")
            Me.columninv_client_UniId_Agent = MyBase.Columns("inv_client_UniId_Agent")
            Me.columninv_VATClosed = MyBase.Columns("inv_VATClosed")
            Me.columninv_ReservationNumber = MyBase.Columns("inv_ReservationNumber")
            Me.columninv_PremiumInvoiceReceived = MyBase.Columns("inv_PremiumInvoiceReceived")
            ' Bound by the name ClientAgentName, without the inv_ prefix the other header columns
            ' share.
            Me.columnClientAgentName = MyBase.Columns("ClientAgentName")
            Me.columninv_VATDate = MyBase.Columns("inv_VATDate")
            Me.columninv_Ts = MyBase.Columns("inv_Ts")
            ' Bound by the name KiallitoNeve; like ClientAgentName it lacks the inv_ prefix.
            Me.columnKiallitoNeve = MyBase.Columns("KiallitoNeve")
            Me.columninv_AdvanceSum = MyBase.Columns("inv_AdvanceSum")
            Me.columninv_Discount = MyBase.Columns("inv_Discount")
            Me.columninv_Exported = MyBase.Columns("inv_Exported")
            Me.columninv_bankacc_UniId = MyBase.Columns("inv_bankacc_UniId")
            Me.columninv_Penalty = MyBase.Columns("inv_Penalty")
            ' Last column rebound. After this method every accessor in the table reflects the
            ' current Columns collection.
            Me.columninv_GrossMargin = MyBase.Columns("inv_GrossMargin")
        End Sub

    End Class

    Partial Public Class istInvoiceRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' True when inv_UniId holds DBNull. The row reaches its columns through the table's
        ''' accessors, so it depends on InitVars having bound inv_UniId.
        ''' </summary>
        Public Function Isinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_UniIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in inv_UniId. This table declares no AllowDBNull restriction for the
        ''' column, so the write does not throw for that reason.
        ''' </summary>
        Public Sub Setinv_UniIdNull()
            Me(Me.tableistInvoice.inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test on the center key; check it before reading the key as a typed value.
        ''' </summary>
        Public Function Isinv_center_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_center_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clears the center key to DBNull, which leaves the invoice with no center value.
        ''' </summary>
        Public Sub Setinv_center_UniIdNull()
            Me(Me.tableistInvoice.inv_center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_Generated.
        ''' </summary>
        Public Function Isinv_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_GeneratedColumn)
        End Function

        ''' <summary>
        ''' Resets inv_Generated to DBNull, so Isinv_GeneratedNull returns True afterwards.
        ''' </summary>
        Public Sub Setinv_GeneratedNull()
            Me(Me.tableistInvoice.inv_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_ReportFile; an empty string stored there is not DBNull.
        ''' </summary>
        Public Function Isinv_ReportFileNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_ReportFileColumn)
        End Function

        Public Sub Setinv_ReportFileNull()
            Me(Me.tableistInvoice.inv_ReportFileColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_Premium.
        ''' </summary>
        Public Function Isinv_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PremiumColumn)
        End Function

        Public Sub Setinv_PremiumNull()
            Me(Me.tableistInvoice.inv_PremiumColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the language key.
        ''' </summary>
        Public Function Isinv_lang_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_lang_UniIdColumn)
        End Function

        Public Sub Setinv_lang_UniIdNull()
            Me(Me.tableistInvoice.inv_lang_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the agent client key, which sits alongside inv_client_UniId as a separate
        ''' column.
        ''' </summary>
        Public Function Isinv_client_UniId_AgentNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_client_UniId_AgentColumn)
        End Function

        Public Sub Setinv_client_UniId_AgentNull()
            Me(Me.tableistInvoice.inv_client_UniId_AgentColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_VATClosed; DBNull here is a third state apart from any stored value.
        ''' </summary>
        Public Function Isinv_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_VATClosedColumn)
        End Function

        Public Sub Setinv_VATClosedNull()
            Me(Me.tableistInvoice.inv_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_ReservationNumber.
        ''' </summary>
        Public Function Isinv_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_ReservationNumberColumn)
        End Function

        Public Sub Setinv_ReservationNumberNull()
            Me(Me.tableistInvoice.inv_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_PremiumInvoiceReceivedNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PremiumInvoiceReceivedColumn)
        End Function

        Public Sub Setinv_PremiumInvoiceReceivedNull()
            Me(Me.tableistInvoice.inv_PremiumInvoiceReceivedColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for ClientAgentName.
        ''' </summary>
        Public Function IsClientAgentNameNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.ClientAgentNameColumn)
        End Function

        Public Sub SetClientAgentNameNull()
            Me(Me.tableistInvoice.ClientAgentNameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_VATDate.
        ''' </summary>
        Public Function Isinv_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_VATDateColumn)
        End Function

        Public Sub Setinv_VATDateNull()
            Me(Me.tableistInvoice.inv_VATDateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_Ts.
        ''' </summary>
        Public Function Isinv_TsNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_TsColumn)
        End Function

        Public Sub Setinv_TsNull()
            Me(Me.tableistInvoice.inv_TsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for KiallitoNeve.
        ''' </summary>
        Public Function IsKiallitoNeveNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.KiallitoNeveColumn)
        End Function

        Public Sub SetKiallitoNeveNull()
            Me(Me.tableistInvoice.KiallitoNeveColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_AdvanceSum; DBNull is not the same as a stored zero.
        ''' </summary>
        Public Function Isinv_AdvanceSumNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_AdvanceSumColumn)
        End Function

        Public Sub Setinv_AdvanceSumNull()
            Me(Me.tableistInvoice.inv_AdvanceSumColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_Discount; DBNull is not the same as a stored zero.
        ''' </summary>
        Public Function Isinv_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_DiscountColumn)
        End Function

        Public Sub Setinv_DiscountNull()
            Me(Me.tableistInvoice.inv_DiscountColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_Exported.
        ''' </summary>
        Public Function Isinv_ExportedNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_ExportedColumn)
        End Function

        Public Sub Setinv_ExportedNull()
            Me(Me.tableistInvoice.inv_ExportedColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the bank account key.
        ''' </summary>
        Public Function Isinv_bankacc_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_bankacc_UniIdColumn)
        End Function

        Public Sub Setinv_bankacc_UniIdNull()
            Me(Me.tableistInvoice.inv_bankacc_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_Penalty.
        ''' </summary>
        Public Function Isinv_PenaltyNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PenaltyColumn)
        End Function

        Public Sub Setinv_PenaltyNull()
            Me(Me.tableistInvoice.inv_PenaltyColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for inv_GrossMargin, the last null pair of the invoice row.
        ''' </summary>
        Public Function Isinv_GrossMarginNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_GrossMarginColumn)
        End Function

        ''' <summary>
        ''' Clears inv_GrossMargin; like every Set...Null method here it assigns through the row
        ''' indexer, so row change events fire.
        ''' </summary>
        Public Sub Setinv_GrossMarginNull()
            Me(Me.tableistInvoice.inv_GrossMarginColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for invoice header row events, pairing the typed row with the triggering
    ''' DataRowAction.
    ''' </summary>
    Public Class istInvoiceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istInvoiceRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row reference and action unchanged; handlers get the live row, not a
        ''' snapshot.
        ''' </summary>
        Public Sub New(ByVal row As istInvoiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInvoiceRow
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

    ''' <summary>
    ''' Signature for the typed row events of the client table.
    ''' </summary>
    Public Delegate Sub istClientRowChangeEventHandler(ByVal sender As Object, ByVal e As istClientRowChangeEvent)

    Partial Public Class istClientDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached client columns, in the same order InitClass adds them; that order fixes the
        ''' positions AddistClientRow fills through ItemArray.
        ''' </summary>
        Private columnclient_UniId As Global.System.Data.DataColumn
        Private columnclient_TechId As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn
        Private columnclient_TAXNumber As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table istClient to match the lookup in InvoiceDS.InitVars, then builds its
        ''' columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istClient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached client_UniId column; it is Nothing only if InitVars found no column
        ''' of that name.
        ''' </summary>
        Public ReadOnly Property client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_UniId
            End Get
        End Property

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

        Public ReadOnly Property client_TAXNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TAXNumber
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids; simply returns the Rows count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted until their changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer: an out-of-range index throws from the Rows indexer before the cast.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientRow
            Get
                Return CType(Me.Rows(index),istClientRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed versions of the base row events for the client table; they are raised by the
        ''' OnRow... overrides below after the base event.
        ''' </summary>
        Public Event istClientRowChanging As istClientRowChangeEventHandler
        Public Event istClientRowChanged As istClientRowChangeEventHandler
        Public Event istClientRowDeleting As istClientRowChangeEventHandler
        Public Event istClientRowDeleted As istClientRowChangeEventHandler

        ''' <summary>
        ''' Adds an already created row; the row must come from this table's NewRow or
        ''' NewistClientRow and not be attached yet.
        ''' </summary>
        Public Overloads Sub AddistClientRow(ByVal row As istClientRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and attaches a row in one call. The values are placed by position, so the
        ''' argument order must match the column order in InitClass: for (7, 12, "X", "T")
        ''' client_UniId is 7, client_TechId 12, client_Name "X" and client_TAXNumber "T".
        ''' </summary>
        Public Overloads Function AddistClientRow(ByVal client_UniId As Integer, ByVal client_TechId As Integer, ByVal client_Name As String, ByVal client_TAXNumber As String) As istClientRow
            ' NewRow goes through NewRowFromBuilder, so the result is already an istClientRow.
            Dim rowistClientRow As istClientRow = CType(Me.NewRow,istClientRow)
            ' The array order mirrors the column order InitClass establishes; reordering the
            ' columns without reordering this array would store values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {client_UniId, client_TechId, client_Name, client_TAXNumber}
            ' ItemArray writes every column at once; a value that cannot be converted to the
            ' column type throws here, before the row is attached.
            rowistClientRow.ItemArray = columnValuesArray
            ' Attaching the row raises the change events; with constraints enforced, a violation
            ' throws here.
            Me.Rows.Add(rowistClientRow)
            ' Returns the attached row so the caller can keep editing it.
            Return rowistClientRow
        End Function

        ''' <summary>
        ''' Enumerates the rows as plain DataRow items; a typed For Each variable casts each one.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy with the cached columns rebound to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientDataTable = CType(MyBase.Clone,istClientDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base class when cloning or copying, so the copy is an istClientDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientDataTable
        End Function

        ''' <summary>
        ''' Rebinds the four column fields by name; needed after Clone because the copy's columns
        ''' are new objects.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnclient_UniId = MyBase.Columns("client_UniId")
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnclient_TAXNumber = MyBase.Columns("client_TAXNumber")
        End Sub

        ''' <summary>
        ''' Defines the schema: four columns, none computed, no constraints, so any column may hold
        ''' DBNull and duplicates are allowed.
        ''' </summary>
        Private Sub InitClass()
            ' Arguments are the column name, its .NET type, no expression (a stored value, not a
            ' computed one), and element mapping for XML.
            Me.columnclient_UniId = New Global.System.Data.DataColumn("client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Adding the column fixes its ordinal; this is position 0 in ItemArray.
            MyBase.Columns.Add(Me.columnclient_UniId)
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            ' client_Name is a String column at ItemArray position 2.
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnclient_TAXNumber = New Global.System.Data.DataColumn("client_TAXNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TAXNumber)
        End Sub

        ''' <summary>
        ''' Typed shortcut for NewRow. The row is detached until it is passed to AddistClientRow.
        ''' </summary>
        Public Function NewistClientRow() As istClientRow
            Return CType(Me.NewRow,istClientRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this, which is how every row of this table becomes an
        ''' istClientRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table produces.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientRow)
        End Function

        ''' <summary>
        ''' Runs the base handling first, so listeners on the untyped RowChanged event hear about
        ''' the change before typed listeners.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Wraps the base event data in the typed argument. The cast is safe for rows this
            ' table created.
            RaiseEvent istClientRowChanged(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is committed to the row; the base event fires first, then the
        ''' typed one.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istClientRowChanging(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after a row is deleted; reading column values of a deleted row from a handler
        ''' throws, because the current version is gone.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istClientRowDeleted(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before deletion, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istClientRowDeleting(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright rather than marking it Deleted, so no
        ''' pending delete remains for the row afterwards.
        ''' </summary>
        Public Sub RemoveistClientRow(ByVal row As istClientRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istClientRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached as its typed class so the property accessors can reach the
        ''' column objects directly.
        ''' </summary>
        Private tableistClient As istClientDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows, because the builder comes from the base
        ''' class; Me.Table is already set when this runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClient = CType(Me.Table,istClientDataTable)
        End Sub

        ''' <summary>
        ''' Typed read of client_UniId. Reading a DBNull value throws StrongTypingException, so call
        ''' Isclient_UniIdNull first when the value may be missing.
        ''' </summary>
        Public Property client_UniId() As Integer
            Get
                Try
                    ' CType of a DBNull to Integer fails with InvalidCastException, which the
                    ' Catch turns into a data exception.
                    Return CType(Me(Me.tableistClient.client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original cast error is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The setter stores any Integer; writing through the row indexer raises the
                ' table's column and row change events.
                Me(Me.tableistClient.client_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same guarded read for client_TechId; DBNull leads to StrongTypingException.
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
        ''' String read; DBNull does not become Nothing or an empty string but throws, so test
        ''' Isclient_NameNull first.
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
        ''' Guarded read of the tax number string, with the same DBNull behaviour.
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

        ''' <summary>
        ''' True when client_UniId holds DBNull; a new row from NewRow starts with DBNull in each of
        ''' these columns because they have no default value.
        ''' </summary>
        Public Function Isclient_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_UniIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, after which the typed client_UniId getter throws until a value is set
        ''' again.
        ''' </summary>
        Public Sub Setclient_UniIdNull()
            Me(Me.tableistClient.client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_TechIdColumn)
        End Function

        Public Sub Setclient_TechIdNull()
            Me(Me.tableistClient.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for client_Name; an empty string is a value, not DBNull.
        ''' </summary>
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_NameColumn)
        End Function

        Public Sub Setclient_NameNull()
            Me(Me.tableistClient.client_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_TAXNumberColumn)
        End Function

        ''' <summary>
        ''' Clears the tax number to DBNull.
        ''' </summary>
        Public Sub Setclient_TAXNumberNull()
            Me(Me.tableistClient.client_TAXNumberColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for client row events: typed row plus action.
    ''' </summary>
    Public Class istClientRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istClientRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Keeps references only; nothing is copied.
        ''' </summary>
        Public Sub New(ByVal row As istClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istClientRow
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

    ''' <summary>
    ''' Signature for the typed row events of the country table.
    ''' </summary>
    Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istCountryRowChangeEvent)

    Partial Public Class istCountryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached country columns; ItemArray positions are 0 for the key and 1 for the name.
        ''' </summary>
        Private columncountry_UniId As Global.System.Data.DataColumn
        Private columncountry_NameHun As Global.System.Data.DataColumn

        ''' <summary>
        ''' Uses the name istCountry, which InvoiceDS.InitVars looks up when rebinding after Clone.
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
        ''' Row count including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; an out-of-range index throws before the cast.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index),istCountryRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events raised from the OnRow... overrides, each after the matching base event.
        ''' </summary>
        Public Event istCountryRowChanging As istCountryRowChangeEventHandler
        Public Event istCountryRowChanged As istCountryRowChangeEventHandler
        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler
        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler

        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and attaches a country row; for (36, "Name") country_UniId becomes 36 and
        ''' country_NameHun "Name".
        ''' </summary>
        Public Overloads Function AddistCountryRow(ByVal country_UniId As Integer, ByVal country_NameHun As String) As istCountryRow
            Dim rowistCountryRow As istCountryRow = CType(Me.NewRow,istCountryRow)
            ' Order must match the column order in InitClass: key first, then name.
            Dim columnValuesArray() As Object = New Object() {country_UniId, country_NameHun}
            rowistCountryRow.ItemArray = columnValuesArray
            ' No key constraint exists on this table, so adding two rows with the same
            ' country_UniId does not throw.
            Me.Rows.Add(rowistCountryRow)
            Return rowistCountryRow
        End Function

        ''' <summary>
        ''' Yields DataRow items to be cast to istCountryRow by the caller.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Clones the schema and rebinds the two cached columns to the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone,istCountryDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create the right typed table during Clone or Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCountryDataTable
        End Function

        ''' <summary>
        ''' Binds the fields by name; a missing name leaves the field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
        End Sub

        ''' <summary>
        ''' Two stored columns, an Integer key and a String name, with no constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New Global.System.Data.DataColumn("country_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row; it is not in the table until added.
        ''' </summary>
        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow,istCountryRow)
        End Function

        ''' <summary>
        ''' The hook that makes NewRow produce istCountryRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCountryRow)
        End Function

        ''' <summary>
        ''' Base RowChanged first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCountryRowChanging(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        ''' <summary>
        ''' After deletion; the row's current values can no longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCountryRowDeleted(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        ''' <summary>
        ''' Before deletion; the row's values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCountryRowDeleting(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row entirely instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCountryRow
        Inherits Global.System.Data.DataRow

        Private tableistCountry As istCountryDataTable

        ''' <summary>
        ''' Caches the owning table as its typed class for column access.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table,istCountryDataTable)
        End Sub

        ''' <summary>
        ''' Typed key read; DBNull raises StrongTypingException.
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
        ''' Typed name read; DBNull throws instead of returning Nothing.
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
        ''' Test this before reading country_UniId when the key may be unset.
        ''' </summary>
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_UniIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in the key column; no AllowDBNull restriction here stops it.
        ''' </summary>
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableistCountry.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the name column.
        ''' </summary>
        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_NameHunColumn)
        End Function

        Public Sub Setcountry_NameHunNull()
            Me(Me.tableistCountry.country_NameHunColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for country row events.
    ''' </summary>
    Public Class istCountryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCountryRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istCountryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCountryRow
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

    ''' <summary>
    ''' Signature for the typed row events of the currency table.
    ''' </summary>
    Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)

    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached currency columns: key at ItemArray position 0, name at position 1.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Uses the name istCurrency, matching the lookup in InvoiceDS.InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCurrency"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property

        Public ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        ''' <summary>
        ''' Counts rows in the collection, deleted-but-unaccepted ones included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events fired after the base events.
        ''' </summary>
        Public Event istCurrencyRowChanging As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowChanged As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowDeleting As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowDeleted As istCurrencyRowChangeEventHandler

        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and attaches a currency row; for (3, "EUR") curr_UniId is 3 and curr_Name "EUR".
        ''' </summary>
        Public Overloads Function AddistCurrencyRow(ByVal curr_UniId As Integer, ByVal curr_Name As String) As istCurrencyRow
            Dim rowistCurrencyRow As istCurrencyRow = CType(Me.NewRow,istCurrencyRow)
            ' Positional values; they must follow the InitClass column order.
            Dim columnValuesArray() As Object = New Object() {curr_UniId, curr_Name}
            rowistCurrencyRow.ItemArray = columnValuesArray
            ' No unique constraint on curr_UniId, so duplicate keys are accepted.
            Me.Rows.Add(rowistCurrencyRow)
            Return rowistCurrencyRow
        End Function

        ''' <summary>
        ''' Enumerates rows as DataRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema clone plus column rebinding.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed factory used by the base class for Clone and Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function

        ''' <summary>
        ''' Binds curr_UniId and curr_Name by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        ''' <summary>
        ''' An Integer key and a String name, no expressions and no constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub

        ''' <summary>
        ''' Detached typed row; add it with AddistCurrencyRow.
        ''' </summary>
        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table an istCurrencyRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function

        ''' <summary>
        ''' Base event, then the typed RowChanged event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCurrencyRowChanged(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base event, then the typed RowChanging event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCurrencyRowChanging(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base event, then the typed RowDeleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCurrencyRowDeleted(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base event, then the typed RowDeleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCurrencyRowDeleting(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no pending delete.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow

        Private tableistCurrency As istCurrencyDataTable

        ''' <summary>
        ''' Caches the typed owning table for the accessors below.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub

        ''' <summary>
        ''' Reads curr_UniId; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCurrency.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCurrency.curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads curr_Name; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCurrency.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCurrency.curr_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for the currency key.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_UniIdColumn)
        End Function

        Public Sub Setcurr_UniIdNull()
            Me(Me.tableistCurrency.curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_NameColumn)
        End Function

        ''' <summary>
        ''' Clears the currency name to DBNull.
        ''' </summary>
        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for currency row events.
    ''' </summary>
    Public Class istCurrencyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCurrencyRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istCurrencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCurrencyRow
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

    ''' <summary>
    ''' Signature for the typed row events of the payment mode table.
    ''' </summary>
    Public Delegate Sub istPaymentModeRowChangeEventHandler(ByVal sender As Object, ByVal e As istPaymentModeRowChangeEvent)

    Partial Public Class istPaymentModeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached payment mode columns: key first, name second in ItemArray.
        ''' </summary>
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        Private columnpaymode_NameHun As Global.System.Data.DataColumn

        ''' <summary>
        ''' Uses the name istPaymentMode, matching the lookup in InvoiceDS.InitVars.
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
        ''' Raw row count, including deleted rows not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer; a bad index throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPaymentModeRow
            Get
                Return CType(Me.Rows(index),istPaymentModeRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events raised after the base events.
        ''' </summary>
        Public Event istPaymentModeRowChanging As istPaymentModeRowChangeEventHandler
        Public Event istPaymentModeRowChanged As istPaymentModeRowChangeEventHandler
        Public Event istPaymentModeRowDeleting As istPaymentModeRowChangeEventHandler
        Public Event istPaymentModeRowDeleted As istPaymentModeRowChangeEventHandler

        Public Overloads Sub AddistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and attaches a payment mode row; the key goes to position 0 and the name to
        ''' position 1.
        ''' </summary>
        Public Overloads Function AddistPaymentModeRow(ByVal paymode_UniId As Integer, ByVal paymode_NameHun As String) As istPaymentModeRow
            Dim rowistPaymentModeRow As istPaymentModeRow = CType(Me.NewRow,istPaymentModeRow)
            Dim columnValuesArray() As Object = New Object() {paymode_UniId, paymode_NameHun}
            rowistPaymentModeRow.ItemArray = columnValuesArray
            ' No key constraint, so duplicates are not rejected.
            Me.Rows.Add(rowistPaymentModeRow)
            Return rowistPaymentModeRow
        End Function

        ''' <summary>
        ''' Enumerates rows as DataRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPaymentModeDataTable = CType(MyBase.Clone,istPaymentModeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed factory for Clone and Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPaymentModeDataTable
        End Function

        ''' <summary>
        ''' Binds the two column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
        End Sub

        ''' <summary>
        ''' Integer key and String name, both stored and unconstrained.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
        End Sub

        ''' <summary>
        ''' Detached typed row.
        ''' </summary>
        Public Function NewistPaymentModeRow() As istPaymentModeRow
            Return CType(Me.NewRow,istPaymentModeRow)
        End Function

        ''' <summary>
        ''' NewRow hook returning istPaymentModeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPaymentModeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPaymentModeRow)
        End Function

        ''' <summary>
        ''' Base RowChanged, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istPaymentModeRowChanged(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istPaymentModeRowChanging(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleted, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istPaymentModeRowDeleted(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istPaymentModeRowDeleting(Me, New istPaymentModeRowChangeEvent(CType(e.Row,istPaymentModeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately.
        ''' </summary>
        Public Sub RemoveistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPaymentModeRow
        Inherits Global.System.Data.DataRow

        Private tableistPaymentMode As istPaymentModeDataTable

        ''' <summary>
        ''' Caches the typed owning table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPaymentMode = CType(Me.Table,istPaymentModeDataTable)
        End Sub

        ''' <summary>
        ''' Typed key read; DBNull throws StrongTypingException.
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
        ''' Typed name read; DBNull throws StrongTypingException.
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
        ''' Null test for paymode_UniId.
        ''' </summary>
        Public Function Ispaymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_UniIdColumn)
        End Function

        Public Sub Setpaymode_UniIdNull()
            Me(Me.tableistPaymentMode.paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_NameHunColumn)
        End Function

        ''' <summary>
        ''' Clears the name to DBNull.
        ''' </summary>
        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableistPaymentMode.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for payment mode row events.
    ''' </summary>
    Public Class istPaymentModeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istPaymentModeRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istPaymentModeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istPaymentModeRow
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

    Partial Public Class istVATDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached VAT columns in InitClass order: vat_UniId, vat_TechId, vat_Name, vat_Multiply.
        ''' </summary>
        Private columnvat_UniId As Global.System.Data.DataColumn
        Private columnvat_TechId As Global.System.Data.DataColumn
        Private columnvat_Name As Global.System.Data.DataColumn
        Private columnvat_Multiply As Global.System.Data.DataColumn

        ''' <summary>
        ''' Uses the name istVAT, matching the lookup in InvoiceDS.InitVars.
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

        Public ReadOnly Property vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_TechId
            End Get
        End Property

        Public ReadOnly Property vat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Name
            End Get
        End Property

        ''' <summary>
        ''' Returns the Decimal column vat_Multiply.
        ''' </summary>
        Public ReadOnly Property vat_MultiplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Multiply
            End Get
        End Property

        ''' <summary>
        ''' Raw row count, deleted-but-unaccepted rows included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istVATRow
            Get
                Return CType(Me.Rows(index),istVATRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events built on the VAT row event handler type.
        ''' </summary>
        Public Event istVATRowChanging As istVATRowChangeEventHandler
        Public Event istVATRowChanged As istVATRowChangeEventHandler
        Public Event istVATRowDeleting As istVATRowChangeEventHandler
        Public Event istVATRowDeleted As istVATRowChangeEventHandler

        Public Overloads Sub AddistVATRow(ByVal row As istVATRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and attaches a VAT row; for (1, 10, "N", 0.27D) vat_UniId is 1, vat_TechId 10,
        ''' vat_Name "N" and vat_Multiply 0.27.
        ''' </summary>
        Public Overloads Function AddistVATRow(ByVal vat_UniId As Integer, ByVal vat_TechId As Integer, ByVal vat_Name As String, ByVal vat_Multiply As Decimal) As istVATRow
            Dim rowistVATRow As istVATRow = CType(Me.NewRow,istVATRow)
            ' Positions match InitClass; the Decimal argument lands in the Decimal column
            ' unchanged.
            Dim columnValuesArray() As Object = New Object() {vat_UniId, vat_TechId, vat_Name, vat_Multiply}
            rowistVATRow.ItemArray = columnValuesArray
            ' No constraint on any VAT column, so the add only fails on a type mismatch or a row
            ' already attached elsewhere.
            Me.Rows.Add(rowistVATRow)
            Return rowistVATRow
        End Function

        ''' <summary>
        ''' Enumerates rows as DataRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema clone with the four column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istVATDataTable = CType(MyBase.Clone,istVATDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed factory for Clone and Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istVATDataTable
        End Function

        ''' <summary>
        ''' Binds the four fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnvat_UniId = MyBase.Columns("vat_UniId")
            Me.columnvat_TechId = MyBase.Columns("vat_TechId")
            Me.columnvat_Name = MyBase.Columns("vat_Name")
            Me.columnvat_Multiply = MyBase.Columns("vat_Multiply")
        End Sub

        ''' <summary>
        ''' Two Integer columns, a String and a Decimal, all stored and unconstrained.
        ''' </summary>
        Private Sub InitClass()
            Me.columnvat_UniId = New Global.System.Data.DataColumn("vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_UniId)
            Me.columnvat_TechId = New Global.System.Data.DataColumn("vat_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_TechId)
            Me.columnvat_Name = New Global.System.Data.DataColumn("vat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Name)
            ' Decimal keeps the stored multiplier exact in base ten, with no binary floating-point
            ' rounding.
            Me.columnvat_Multiply = New Global.System.Data.DataColumn("vat_Multiply", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Multiply)
        End Sub

        ''' <summary>
        ''' Detached typed row.
        ''' </summary>
        Public Function NewistVATRow() As istVATRow
            Return CType(Me.NewRow,istVATRow)
        End Function

        ''' <summary>
        ''' NewRow hook returning istVATRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istVATRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istVATRow)
        End Function

        ''' <summary>
        ''' Base RowChanged, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istVATRowChanged(Me, New istVATRowChangeEvent(CType(e.Row,istVATRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istVATRowChanging(Me, New istVATRowChangeEvent(CType(e.Row,istVATRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleted, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istVATRowDeleted(Me, New istVATRowChangeEvent(CType(e.Row,istVATRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleting, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istVATRowDeleting(Me, New istVATRowChangeEvent(CType(e.Row,istVATRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately.
        ''' </summary>
        Public Sub RemoveistVATRow(ByVal row As istVATRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istVATRow
        Inherits Global.System.Data.DataRow

        Private tableistVAT As istVATDataTable

        ''' <summary>
        ''' Caches the typed owning table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistVAT = CType(Me.Table,istVATDataTable)
        End Sub

        ''' <summary>
        ''' Typed read of vat_UniId; DBNull throws StrongTypingException.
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

        ''' <summary>
        ''' Typed Decimal read; a DBNull multiplier throws rather than returning zero, so check
        ''' Isvat_MultiplyNull first when it may be unset.
        ''' </summary>
        Public Property vat_Multiply() As Decimal
            Get
                Try
                    ' CType of the stored Decimal needs no conversion; only DBNull makes it fail.
                    Return CType(Me(Me.tableistVAT.vat_MultiplyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistVAT.vat_MultiplyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for vat_UniId.
        ''' </summary>
        Public Function Isvat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistVAT.vat_UniIdColumn)
        End Function

        Public Sub Setvat_UniIdNull()
            Me(Me.tableistVAT.vat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isvat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistVAT.vat_TechIdColumn)
        End Function

        Public Sub Setvat_TechIdNull()
            Me(Me.tableistVAT.vat_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isvat_NameNull() As Boolean
            Return Me.IsNull(Me.tableistVAT.vat_NameColumn)
        End Function

        Public Sub Setvat_NameNull()
            Me(Me.tableistVAT.vat_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for vat_Multiply; a stored 0 is a value and returns False.
        ''' </summary>
        Public Function Isvat_MultiplyNull() As Boolean
            Return Me.IsNull(Me.tableistVAT.vat_MultiplyColumn)
        End Function

        ''' <summary>
        ''' Clears vat_Multiply to DBNull, distinct from zero.
        ''' </summary>
        Public Sub Setvat_MultiplyNull()
            Me(Me.tableistVAT.vat_MultiplyColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for VAT row events.
    ''' </summary>
    Public Class istVATRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istVATRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istVATRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istVATRow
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

    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached user columns: user_TechId at position 0, user_Name at position 1.
        ''' </summary>
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Uses the name istUser, matching the lookup in InvoiceDS.InitVars.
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
        ''' Raw row count, deleted-but-unaccepted rows included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index),istUserRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events built on the user row event handler type.
        ''' </summary>
        Public Event istUserRowChanging As istUserRowChangeEventHandler
        Public Event istUserRowChanged As istUserRowChangeEventHandler
        Public Event istUserRowDeleting As istUserRowChangeEventHandler
        Public Event istUserRowDeleted As istUserRowChangeEventHandler

        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and attaches a user row; for (5, "Name") user_TechId is 5 and user_Name "Name".
        ''' </summary>
        Public Overloads Function AddistUserRow(ByVal user_TechId As Integer, ByVal user_Name As String) As istUserRow
            Dim rowistUserRow As istUserRow = CType(Me.NewRow,istUserRow)
            Dim columnValuesArray() As Object = New Object() {user_TechId, user_Name}
            rowistUserRow.ItemArray = columnValuesArray
            ' No key constraint, so a repeated user_TechId is accepted.
            Me.Rows.Add(rowistUserRow)
            Return rowistUserRow
        End Function

        ''' <summary>
        ''' Enumerates rows as DataRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema clone with rebound column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed factory for Clone and Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function

        ''' <summary>
        ''' Binds both fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub

        ''' <summary>
        ''' Integer key and String name with no constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
        End Sub

        ''' <summary>
        ''' Detached typed row.
        ''' </summary>
        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow,istUserRow)
        End Function

        ''' <summary>
        ''' NewRow hook returning istUserRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function

        ''' <summary>
        ''' Base RowChanged, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istUserRowChanged(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istUserRowChanging(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleted, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istUserRowDeleted(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istUserRowDeleting(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately.
        ''' </summary>
        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow

        Private tableistUser As istUserDataTable

        ''' <summary>
        ''' Caches the typed owning table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub

        ''' <summary>
        ''' Typed read of user_TechId; DBNull throws StrongTypingException.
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
        ''' Typed read of user_Name; DBNull throws StrongTypingException.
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
        ''' Null test for user_TechId.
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
        ''' Clears user_Name to DBNull.
        ''' </summary>
        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for user row events.
    ''' </summary>
    Public Class istUserRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istUserRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istUserRow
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

    ''' <summary>
    ''' Signature for the typed row events of the invoice line table.
    ''' </summary>
    Public Delegate Sub istInvoiceDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istInvoiceDetailRowChangeEvent)

    Partial Public Class istInvoiceDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The key column, made an auto-incrementing, non-null, unique primary key in InitClass.
        ''' </summary>
        Private columninvdet_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Holds an invoice key value; no relation in this dataset links it to istInvoice.
        ''' </summary>
        Private columninvdet_inv_UniId As Global.System.Data.DataColumn
        Private columninvdet_realserv_UniId As Global.System.Data.DataColumn
        Private columninvdet_vat_UniId As Global.System.Data.DataColumn
        Private columninvdet_Name As Global.System.Data.DataColumn
        Private columninvdet_Amount As Global.System.Data.DataColumn
        Private columninvdet_NetPrice As Global.System.Data.DataColumn
        Private columninvdet_GrossPrice As Global.System.Data.DataColumn
        Private columnrealserv_Sign As Global.System.Data.DataColumn
        ''' <summary>
        ''' VATSum is a stored Decimal, not an expression column, so nothing here recomputes it when
        ''' the prices change.
        ''' </summary>
        Private columnVATSum As Global.System.Data.DataColumn

        ''' <summary>
        ''' Uses the name istInvoiceDetail, matching the lookup in InvoiceDS.InitVars, then builds
        ''' the columns and the key.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istInvoiceDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property invdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_UniId
            End Get
        End Property

        Public ReadOnly Property invdet_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_inv_UniId
            End Get
        End Property

        Public ReadOnly Property invdet_realserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_realserv_UniId
            End Get
        End Property

        Public ReadOnly Property invdet_vat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_vat_UniId
            End Get
        End Property

        Public ReadOnly Property invdet_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_Name
            End Get
        End Property

        Public ReadOnly Property invdet_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_Amount
            End Get
        End Property

        Public ReadOnly Property invdet_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_NetPrice
            End Get
        End Property

        Public ReadOnly Property invdet_GrossPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvdet_GrossPrice
            End Get
        End Property

        Public ReadOnly Property realserv_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Sign
            End Get
        End Property

        Public ReadOnly Property VATSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVATSum
            End Get
        End Property

        ''' <summary>
        ''' Raw row count, deleted-but-unaccepted rows included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInvoiceDetailRow
            Get
                Return CType(Me.Rows(index),istInvoiceDetailRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events for invoice lines, raised after the base events.
        ''' </summary>
        Public Event istInvoiceDetailRowChanging As istInvoiceDetailRowChangeEventHandler
        Public Event istInvoiceDetailRowChanged As istInvoiceDetailRowChangeEventHandler
        Public Event istInvoiceDetailRowDeleting As istInvoiceDetailRowChangeEventHandler
        Public Event istInvoiceDetailRowDeleted As istInvoiceDetailRowChangeEventHandler

        Public Overloads Sub AddistInvoiceDetailRow(ByVal row As istInvoiceDetailRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes every column except the key, which the table assigns. For a fresh table the first
        ''' call gets invdet_UniId -1 and the second -2, whatever the other arguments are.
        ''' </summary>
        Public Overloads Function AddistInvoiceDetailRow(ByVal invdet_inv_UniId As Integer, ByVal invdet_realserv_UniId As Integer, ByVal invdet_vat_UniId As Integer, ByVal invdet_Name As String, ByVal invdet_Amount As Decimal, ByVal invdet_NetPrice As Decimal, ByVal invdet_GrossPrice As Decimal, ByVal realserv_Sign As String, ByVal VATSum As Decimal) As istInvoiceDetailRow
            ' NewRow already gives the row the next auto-increment key.
            Dim rowistInvoiceDetailRow As istInvoiceDetailRow = CType(Me.NewRow,istInvoiceDetailRow)
            ' The leading Nothing fills the key's ItemArray slot; ItemArray skips Nothing entries,
            ' so the auto-assigned key survives instead of being overwritten.
            Dim columnValuesArray() As Object = New Object() {Nothing, invdet_inv_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice, realserv_Sign, VATSum}
            rowistInvoiceDetailRow.ItemArray = columnValuesArray
            ' With the key unique and constraints enforced, a row whose key was set by hand to an
            ' existing value throws here.
            Me.Rows.Add(rowistInvoiceDetailRow)
            Return rowistInvoiceDetailRow
        End Function

        ''' <summary>
        ''' Looks up a row by its primary key. It returns Nothing when no row has that key, and it
        ''' works only because InitClass declares invdet_UniId as the primary key.
        ''' </summary>
        Public Function FindByinvdet_UniId(ByVal invdet_UniId As Integer) As istInvoiceDetailRow
            ' The one-element array matches the single-column primary key.
            Return CType(Me.Rows.Find(New Object() {invdet_UniId}),istInvoiceDetailRow)
        End Function

        ''' <summary>
        ''' Enumerates rows as DataRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema clone (columns, key and auto-increment settings) with the cached fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istInvoiceDetailDataTable = CType(MyBase.Clone,istInvoiceDetailDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed factory for Clone and Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istInvoiceDetailDataTable
        End Function

        ''' <summary>
        ''' Binds all ten column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninvdet_UniId = MyBase.Columns("invdet_UniId")
            Me.columninvdet_inv_UniId = MyBase.Columns("invdet_inv_UniId")
            Me.columninvdet_realserv_UniId = MyBase.Columns("invdet_realserv_UniId")
            Me.columninvdet_vat_UniId = MyBase.Columns("invdet_vat_UniId")
            Me.columninvdet_Name = MyBase.Columns("invdet_Name")
            Me.columninvdet_Amount = MyBase.Columns("invdet_Amount")
            Me.columninvdet_NetPrice = MyBase.Columns("invdet_NetPrice")
            Me.columninvdet_GrossPrice = MyBase.Columns("invdet_GrossPrice")
            Me.columnrealserv_Sign = MyBase.Columns("realserv_Sign")
            Me.columnVATSum = MyBase.Columns("VATSum")
        End Sub

        ''' <summary>
        ''' Builds ten columns, then makes invdet_UniId the primary key with negative auto-increment
        ''' values. The column order fixes the ItemArray positions AddistInvoiceDetailRow relies on.
        ''' </summary>
        Private Sub InitClass()
            ' Position 0, the key; AddistInvoiceDetailRow passes Nothing here.
            Me.columninvdet_UniId = New Global.System.Data.DataColumn("invdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_UniId)
            Me.columninvdet_inv_UniId = New Global.System.Data.DataColumn("invdet_inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_inv_UniId)
            Me.columninvdet_realserv_UniId = New Global.System.Data.DataColumn("invdet_realserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_realserv_UniId)
            Me.columninvdet_vat_UniId = New Global.System.Data.DataColumn("invdet_vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_vat_UniId)
            Me.columninvdet_Name = New Global.System.Data.DataColumn("invdet_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_Name)
            Me.columninvdet_Amount = New Global.System.Data.DataColumn("invdet_Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_Amount)
            Me.columninvdet_NetPrice = New Global.System.Data.DataColumn("invdet_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_NetPrice)
            Me.columninvdet_GrossPrice = New Global.System.Data.DataColumn("invdet_GrossPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_GrossPrice)
            Me.columnrealserv_Sign = New Global.System.Data.DataColumn("realserv_Sign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Sign)
            Me.columnVATSum = New Global.System.Data.DataColumn("VATSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATSum)
            ' The final True makes this unique constraint the table's primary key, which is what
            ' Rows.Find and FindByinvdet_UniId need.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninvdet_UniId}, true))
            ' Each new row draws its key from the column, so callers need not supply one.
            Me.columninvdet_UniId.AutoIncrement = true
            ' Keys start at -1 and, with the step below, run -1, -2, -3 and so on, staying
            ' negative and so never equal to any positive key value.
            Me.columninvdet_UniId.AutoIncrementSeed = -1
            Me.columninvdet_UniId.AutoIncrementStep = -1
            ' Nulls are rejected in the key; assigning DBNull throws, which is why the row class
            ' has no null test or clear method for invdet_UniId.
            Me.columninvdet_UniId.AllowDBNull = false
            ' Duplicate keys are rejected while constraints are enforced.
            Me.columninvdet_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Detached typed row that already carries its negative key.
        ''' </summary>
        Public Function NewistInvoiceDetailRow() As istInvoiceDetailRow
            Return CType(Me.NewRow,istInvoiceDetailRow)
        End Function

        ''' <summary>
        ''' NewRow hook returning istInvoiceDetailRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInvoiceDetailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInvoiceDetailRow)
        End Function

        ''' <summary>
        ''' Base RowChanged, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInvoiceDetailRowChanged(Me, New istInvoiceDetailRowChangeEvent(CType(e.Row,istInvoiceDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInvoiceDetailRowChanging(Me, New istInvoiceDetailRowChangeEvent(CType(e.Row,istInvoiceDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleted, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInvoiceDetailRowDeleted(Me, New istInvoiceDetailRowChangeEvent(CType(e.Row,istInvoiceDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleting, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInvoiceDetailRowDeleting(Me, New istInvoiceDetailRowChangeEvent(CType(e.Row,istInvoiceDetailRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately, with no pending delete.
        ''' </summary>
        Public Sub RemoveistInvoiceDetailRow(ByVal row As istInvoiceDetailRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istInvoiceDetailRow
        Inherits Global.System.Data.DataRow

        Private tableistInvoiceDetail As istInvoiceDetailDataTable

        ''' <summary>
        ''' Caches the typed owning table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInvoiceDetail = CType(Me.Table,istInvoiceDetailDataTable)
        End Sub

        ''' <summary>
        ''' Key read with no DBNull guard: the column forbids nulls and auto-assigns a value, so a
        ''' row created by this table always has one.
        ''' </summary>
        Public Property invdet_UniId() As Integer
            Get
                Return CType(Me(Me.tableistInvoiceDetail.invdet_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                ' Setting the key by hand bypasses the auto value; a value already used by another
                ' row throws a constraint error.
                Me(Me.tableistInvoiceDetail.invdet_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed read of the invoice key; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property invdet_inv_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceDetail.invdet_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInvoiceDetail.invdet_inv_UniIdColumn) = value
            End Set
        End Property

        Public Property invdet_realserv_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceDetail.invdet_realserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInvoiceDetail.invdet_realserv_UniIdColumn) = value
            End Set
        End Property

        Public Property invdet_vat_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceDetail.invdet_vat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInvoiceDetail.invdet_vat_UniIdColumn) = value
            End Set
        End Property

        Public Property invdet_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceDetail.invdet_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInvoiceDetail.invdet_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read of the amount; DBNull throws rather than returning zero.
        ''' </summary>
        Public Property invdet_Amount() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceDetail.invdet_AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistInvoiceDetail.invdet_AmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read of the net price.
        ''' </summary>
        Public Property invdet_NetPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceDetail.invdet_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistInvoiceDetail.invdet_NetPriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read of the gross price; it is stored independently of net price and
        ''' VATSum.
        ''' </summary>
        Public Property invdet_GrossPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceDetail.invdet_GrossPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistInvoiceDetail.invdet_GrossPriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String read of realserv_Sign; DBNull throws.
        ''' </summary>
        Public Property realserv_Sign() As String
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceDetail.realserv_SignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInvoiceDetail.realserv_SignColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed read of VATSum; DBNull throws.
        ''' </summary>
        Public Property VATSum() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceDetail.VATSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistInvoiceDetail.VATSumColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for invdet_inv_UniId.
        ''' </summary>
        Public Function Isinvdet_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceDetail.invdet_inv_UniIdColumn)
        End Function

        Public Sub Setinvdet_inv_UniIdNull()
            Me(Me.tableistInvoiceDetail.invdet_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinvdet_realserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceDetail.invdet_realserv_UniIdColumn)
        End Function

        Public Sub Setinvdet_realserv_UniIdNull()
            Me(Me.tableistInvoiceDetail.invdet_realserv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinvdet_vat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceDetail.invdet_vat_UniIdColumn)
        End Function

        Public Sub Setinvdet_vat_UniIdNull()
            Me(Me.tableistInvoiceDetail.invdet_vat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinvdet_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceDetail.invdet_NameColumn)
        End Function

        Public Sub Setinvdet_NameNull()
            Me(Me.tableistInvoiceDetail.invdet_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for invdet_Amount; a stored 0 returns False.
        ''' </summary>
        Public Function Isinvdet_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceDetail.invdet_AmountColumn)
        End Function

        Public Sub Setinvdet_AmountNull()
            Me(Me.tableistInvoiceDetail.invdet_AmountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinvdet_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceDetail.invdet_NetPriceColumn)
        End Function

        Public Sub Setinvdet_NetPriceNull()
            Me(Me.tableistInvoiceDetail.invdet_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinvdet_GrossPriceNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceDetail.invdet_GrossPriceColumn)
        End Function

        Public Sub Setinvdet_GrossPriceNull()
            Me(Me.tableistInvoiceDetail.invdet_GrossPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isrealserv_SignNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceDetail.realserv_SignColumn)
        End Function

        Public Sub Setrealserv_SignNull()
            Me(Me.tableistInvoiceDetail.realserv_SignColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for VATSum.
        ''' </summary>
        Public Function IsVATSumNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceDetail.VATSumColumn)
        End Function

        ''' <summary>
        ''' Clears VATSum to DBNull, distinct from a zero sum.
        ''' </summary>
        Public Sub SetVATSumNull()
            Me(Me.tableistInvoiceDetail.VATSumColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for invoice line row events.
    ''' </summary>
    Public Class istInvoiceDetailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istInvoiceDetailRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As istInvoiceDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInvoiceDetailRow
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

    ''' <summary>
    ''' Signature for the typed row events of the VAT summary table.
    ''' </summary>
    Public Delegate Sub istInvoiceVATRowChangeEventHandler(ByVal sender As Object, ByVal e As istInvoiceVATRowChangeEvent)

    Partial Public Class istInvoiceVATDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The key column, auto-incrementing, non-null, unique and primary, as set in InitClass.
        ''' </summary>
        Private columninvvat_UniId As Global.System.Data.DataColumn
        Private columninvvat_inv_UniId As Global.System.Data.DataColumn
        Private columninvvat_vat_UniId As Global.System.Data.DataColumn
        Private columninvvat_NetPrice As Global.System.Data.DataColumn
        Private columninvvat_VATPrice As Global.System.Data.DataColumn

        ''' <summary>
        ''' Uses the name istInvoiceVAT, matching the lookup in InvoiceDS.InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istInvoiceVAT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property invvat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvvat_UniId
            End Get
        End Property

        Public ReadOnly Property invvat_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvvat_inv_UniId
            End Get
        End Property

        Public ReadOnly Property invvat_vat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvvat_vat_UniId
            End Get
        End Property

        Public ReadOnly Property invvat_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvvat_NetPrice
            End Get
        End Property

        Public ReadOnly Property invvat_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvvat_VATPrice
            End Get
        End Property

        ''' <summary>
        ''' Raw row count, deleted-but-unaccepted rows included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInvoiceVATRow
            Get
                Return CType(Me.Rows(index),istInvoiceVATRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events raised after the base events.
        ''' </summary>
        Public Event istInvoiceVATRowChanging As istInvoiceVATRowChangeEventHandler
        Public Event istInvoiceVATRowChanged As istInvoiceVATRowChangeEventHandler
        Public Event istInvoiceVATRowDeleting As istInvoiceVATRowChangeEventHandler
        Public Event istInvoiceVATRowDeleted As istInvoiceVATRowChangeEventHandler

        Public Overloads Sub AddistInvoiceVATRow(ByVal row As istInvoiceVATRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes all columns except the key. On a fresh table, AddistInvoiceVATRow(10, 1, 100D,
        ''' 27D) yields a row with invvat_UniId -1, invvat_inv_UniId 10, invvat_vat_UniId 1,
        ''' invvat_NetPrice 100 and invvat_VATPrice 27.
        ''' </summary>
        Public Overloads Function AddistInvoiceVATRow(ByVal invvat_inv_UniId As Integer, ByVal invvat_vat_UniId As Integer, ByVal invvat_NetPrice As Decimal, ByVal invvat_VATPrice As Decimal) As istInvoiceVATRow
            Dim rowistInvoiceVATRow As istInvoiceVATRow = CType(Me.NewRow,istInvoiceVATRow)
            ' Nothing in the key slot leaves the auto-assigned negative key untouched.
            Dim columnValuesArray() As Object = New Object() {Nothing, invvat_inv_UniId, invvat_vat_UniId, invvat_NetPrice, invvat_VATPrice}
            rowistInvoiceVATRow.ItemArray = columnValuesArray
            ' A hand-set duplicate key throws here while constraints are enforced.
            Me.Rows.Add(rowistInvoiceVATRow)
            Return rowistInvoiceVATRow
        End Function

        ''' <summary>
        ''' Primary key lookup; returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByinvvat_UniId(ByVal invvat_UniId As Integer) As istInvoiceVATRow
            Return CType(Me.Rows.Find(New Object() {invvat_UniId}),istInvoiceVATRow)
        End Function

        ''' <summary>
        ''' Enumerates rows as DataRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema clone with the five cached fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istInvoiceVATDataTable = CType(MyBase.Clone,istInvoiceVATDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed factory for Clone and Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istInvoiceVATDataTable
        End Function

        ''' <summary>
        ''' Binds the five fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninvvat_UniId = MyBase.Columns("invvat_UniId")
            Me.columninvvat_inv_UniId = MyBase.Columns("invvat_inv_UniId")
            Me.columninvvat_vat_UniId = MyBase.Columns("invvat_vat_UniId")
            Me.columninvvat_NetPrice = MyBase.Columns("invvat_NetPrice")
            Me.columninvvat_VATPrice = MyBase.Columns("invvat_VATPrice")
        End Sub

        ''' <summary>
        ''' Five columns, then the primary key and negative auto-increment on invvat_UniId, as in
        ''' the invoice line table.
        ''' </summary>
        Private Sub InitClass()
            Me.columninvvat_UniId = New Global.System.Data.DataColumn("invvat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvvat_UniId)
            Me.columninvvat_inv_UniId = New Global.System.Data.DataColumn("invvat_inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvvat_inv_UniId)
            Me.columninvvat_vat_UniId = New Global.System.Data.DataColumn("invvat_vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvvat_vat_UniId)
            Me.columninvvat_NetPrice = New Global.System.Data.DataColumn("invvat_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvvat_NetPrice)
            Me.columninvvat_VATPrice = New Global.System.Data.DataColumn("invvat_VATPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvvat_VATPrice)
            ' True marks this constraint as the primary key, which enables Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninvvat_UniId}, true))
            Me.columninvvat_UniId.AutoIncrement = true
            ' Seed -1 with step -1 gives keys -1, -2, -3 for successive new rows.
            Me.columninvvat_UniId.AutoIncrementSeed = -1
            Me.columninvvat_UniId.AutoIncrementStep = -1
            ' Nulls are rejected, so the row class offers no null methods for this key.
            Me.columninvvat_UniId.AllowDBNull = false
            ' Duplicate keys are rejected while constraints are enforced.
            Me.columninvvat_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Detached typed row already holding its negative key.
        ''' </summary>
        Public Function NewistInvoiceVATRow() As istInvoiceVATRow
            Return CType(Me.NewRow,istInvoiceVATRow)
        End Function

        ''' <summary>
        ''' NewRow hook returning istInvoiceVATRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInvoiceVATRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInvoiceVATRow)
        End Function

        ''' <summary>
        ''' Base RowChanged, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInvoiceVATRowChanged(Me, New istInvoiceVATRowChangeEvent(CType(e.Row,istInvoiceVATRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInvoiceVATRowChanging(Me, New istInvoiceVATRowChangeEvent(CType(e.Row,istInvoiceVATRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleted, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInvoiceVATRowDeleted(Me, New istInvoiceVATRowChangeEvent(CType(e.Row,istInvoiceVATRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowDeleting, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInvoiceVATRowDeleting(Me, New istInvoiceVATRowChangeEvent(CType(e.Row,istInvoiceVATRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately.
        ''' </summary>
        Public Sub RemoveistInvoiceVATRow(ByVal row As istInvoiceVATRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istInvoiceVATRow
        Inherits Global.System.Data.DataRow

        Private tableistInvoiceVAT As istInvoiceVATDataTable

        ''' <summary>
        ''' Caches the typed owning table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInvoiceVAT = CType(Me.Table,istInvoiceVATDataTable)
        End Sub

        ''' <summary>
        ''' Unguarded key read; the column cannot hold DBNull, so the cast has a value to convert.
        ''' </summary>
        Public Property invvat_UniId() As Integer
            Get
                Return CType(Me(Me.tableistInvoiceVAT.invvat_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInvoiceVAT.invvat_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed read of the invoice key; DBNull throws StrongTypingException.
        ''' </summary>
        Public Property invvat_inv_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceVAT.invvat_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInvoiceVAT.invvat_inv_UniIdColumn) = value
            End Set
        End Property

        Public Property invvat_vat_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceVAT.invvat_vat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInvoiceVAT.invvat_vat_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read of the net price; DBNull throws.
        ''' </summary>
        Public Property invvat_NetPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceVAT.invvat_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistInvoiceVAT.invvat_NetPriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read of the VAT amount; DBNull throws.
        ''' </summary>
        Public Property invvat_VATPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceVAT.invvat_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistInvoiceVAT.invvat_VATPriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for invvat_inv_UniId.
        ''' </summary>
        Public Function Isinvvat_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceVAT.invvat_inv_UniIdColumn)
        End Function

        Public Sub Setinvvat_inv_UniIdNull()
            Me(Me.tableistInvoiceVAT.invvat_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinvvat_vat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceVAT.invvat_vat_UniIdColumn)
        End Function

        Public Sub Setinvvat_vat_UniIdNull()
            Me(Me.tableistInvoiceVAT.invvat_vat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinvvat_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceVAT.invvat_NetPriceColumn)
        End Function

        Public Sub Setinvvat_NetPriceNull()
            Me(Me.tableistInvoiceVAT.invvat_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for invvat_VATPrice; a stored 0 returns False.
        ''' </summary>
        Public Function Isinvvat_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceVAT.invvat_VATPriceColumn)
        End Function

        ''' <summary>
        ''' Clears invvat_VATPrice to DBNull.
        ''' </summary>
        Public Sub Setinvvat_VATPriceNull()
            Me(Me.tableistInvoiceVAT.invvat_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for VAT summary row events.
    ''' </summary>
    Public Class istInvoiceVATRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istInvoiceVATRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as given for the read-only properties.
        ''' </summary>
        Public Sub New(ByVal row As istInvoiceVATRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The affected row, typed as istInvoiceVATRow.
        ''' </summary>
        Public ReadOnly Property Row() As istInvoiceVATRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction describing the change, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
