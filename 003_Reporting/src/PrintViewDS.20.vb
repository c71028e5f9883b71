' Holds part of a strongly typed DataSet used for reporting: a row class for the
' isvReservationWithoutPremium table, the event-argument type for that row's changes, and the
' isvInsuranceInvoice table class. Row properties read and write cells through column objects that
' the owning table exposes. Each property converts the cell to its declared .NET type and turns a
' failed cast, such as on DBNull, into StrongTypingException. Paired IsXxxNull and SetXxxNull
' helpers let callers test or clear a cell first. The invoice table caches one DataColumn field
' per column, filled by name in InitVars, and its accessors, indexer and add overloads all depend
' on those fields and on the column order. Cloning goes through CreateInstance and then InitVars,
' so a copy keeps working typed accessors.
Partial Public Class PrintViewDS
    Inherits DataSet

    Partial Public Class isvReservationWithoutPremiumRow
        Inherits DataRow

        ''' <summary>
        ''' Owning typed table. Every property and null helper below takes its column object from
        ''' here, so it must refer to the table that holds this row, or the reads and writes address
        ''' the wrong columns.
        ''' </summary>
        Private tableisvReservationWithoutPremium As isvReservationWithoutPremiumDataTable

        Public Property inv_Price() As Decimal
            Get
                ' A null cell hands DBNull to CType, which throws InvalidCastException. The catch
                ' rewraps it as StrongTypingException with the original kept as inner exception,
                ' so callers that may meet nulls should test Isinv_PriceNull before reading.
                Try
                    Return CType(Me(Me.tableisvReservationWithoutPremium.inv_PriceColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writes through the row indexer, so the column's DataType, AllowDBNull and any
                ' table constraints are applied here and can throw on the assignment itself.
                Me(Me.tableisvReservationWithoutPremium.inv_PriceColumn) = value
            End Set
        End Property

        Public Property curr_Name() As String
            Get
                ' String columns follow the same rule. A null cell is not returned as Nothing or
                ' as an empty string; it raises StrongTypingException, so check Iscurr_NameNull
                ' when the value may be missing.
                Try
                    Return CType(Me(Me.tableisvReservationWithoutPremium.curr_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvReservationWithoutPremium.curr_NameColumn) = value
            End Set
        End Property

        Public Property prog_Name() As String
            Get
                Try
                    ' prog_Name and Program below are two separate columns with separate null
                    ' states, so a value in one says nothing about the other.
                    Return CType(Me(Me.tableisvReservationWithoutPremium.prog_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvReservationWithoutPremium.prog_NameColumn) = value
            End Set
        End Property

        Public Property Program() As String
            Get
                Try
                    ' Same get pattern: the cast succeeds only when the cell holds a value
                    ' convertible to String, and otherwise the InvalidCastException surfaces as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableisvReservationWithoutPremium.ProgramColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvReservationWithoutPremium.ProgramColumn) = value
            End Set
        End Property

        Public Property IndulasIdeje() As Date
            Get
                Try
                    ' Date cell. A stored DBNull is not mapped to Date.MinValue or Nothing but
                    ' throws, so call IsIndulasIdejeNull first when an empty value is possible.
                    Return CType(Me(Me.tableisvReservationWithoutPremium.IndulasIdejeColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Date is a value type, so this setter cannot store a null; SetIndulasIdejeNull is
                ' the way to clear the cell.
                Me(Me.tableisvReservationWithoutPremium.IndulasIdejeColumn) = value
            End Set
        End Property

        Public Property Valuta() As String
            Get
                Try
                    ' Valuta and curr_Name are distinct columns, and each is read and null-tested
                    ' on its own.
                    Return CType(Me(Me.tableisvReservationWithoutPremium.ValutaColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvReservationWithoutPremium.ValutaColumn) = value
            End Set
        End Property

        Public Property res_media_UniId() As Integer
            Get
                Try
                    ' Integer id columns also throw on DBNull rather than reading as 0. A 0
                    ' returned here is a real stored value, not a placeholder for a missing one.
                    Return CType(Me(Me.tableisvReservationWithoutPremium.res_media_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Assignment goes through the indexer, so a value that breaks a constraint on this
                ' column throws here rather than later.
                Me(Me.tableisvReservationWithoutPremium.res_media_UniIdColumn) = value
            End Set
        End Property

        Public Property res_office_TechId() As Integer
            Get
                Try
                    ' Same pattern as res_media_UniId. Test Isres_office_TechIdNull before reading
                    ' if the row may lack this id.
                    Return CType(Me(Me.tableisvReservationWithoutPremium.res_office_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvReservationWithoutPremium.res_office_TechIdColumn) = value
            End Set
        End Property

        Public Property res_client_TechId() As Integer
            Get
                Try
                    ' Same pattern. Catching StrongTypingException works too, but the Is helper
                    ' avoids raising an exception for an expected empty cell.
                    Return CType(Me(Me.tableisvReservationWithoutPremium.res_client_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvReservationWithoutPremium.res_client_TechIdColumn) = value
            End Set
        End Property

        Public Property Nev() As String
            Get
                Try
                    ' String read that throws on DBNull. Use IsNevNull to tell an empty cell from
                    ' an actual empty string.
                    Return CType(Me(Me.tableisvReservationWithoutPremium.NevColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvReservationWithoutPremium.NevColumn) = value
            End Set
        End Property

        Public Function Isres_NumberNull() As Boolean
            ' DataRow.IsNull on the column object is true only when the cell holds DBNull. An
            ' empty string or a zero stored in a column is not null.
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_NumberColumn)
        End Function

        Public Sub Setres_NumberNull()
            ' Stores DBNull rather than a default value. If the column does not allow nulls, this
            ' assignment throws instead of clearing the cell.
            Me(Me.tableisvReservationWithoutPremium.res_NumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null helpers come in Is/Set pairs per column. The Set half matters most for Decimal,
        ''' Date and Integer columns, whose typed setters cannot express null.
        ''' </summary>
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_SubNumberColumn)
        End Function

        Public Sub Setres_SubNumberNull()
            Me(Me.tableisvReservationWithoutPremium.res_SubNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_BookingDateColumn)
        End Function

        Public Sub Setres_BookingDateNull()
            Me(Me.tableisvReservationWithoutPremium.res_BookingDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' res_DateFrom and res_DateTo are tested independently. A row can have one set and the
        ''' other null, so code using both dates must check both.
        ''' </summary>
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_DateFromColumn)
        End Function

        Public Sub Setres_DateFromNull()
            Me(Me.tableisvReservationWithoutPremium.res_DateFromColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_DateToColumn)
        End Function

        Public Sub Setres_DateToNull()
            Me(Me.tableisvReservationWithoutPremium.res_DateToColumn) = System.Convert.DBNull
        End Sub

        Public Function Isrespass_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.respass_NameColumn)
        End Function

        Public Sub Setrespass_NameNull()
            Me(Me.tableisvReservationWithoutPremium.respass_NameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Brokerage and price columns each keep their own null state, and clearing one leaves the
        ''' others untouched.
        ''' </summary>
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_BrokerageColumn)
        End Function

        Public Sub Setres_BrokerageNull()
            Me(Me.tableisvReservationWithoutPremium.res_BrokerageColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_PriceColumn)
        End Function

        Public Sub Setres_PriceNull()
            Me(Me.tableisvReservationWithoutPremium.res_PriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_PositionNumberColumn)
        End Function

        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvReservationWithoutPremium.res_PositionNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' inv_Price has both a typed property above and this check. After Setinv_PriceNull, this
        ''' returns True and reading inv_Price throws StrongTypingException.
        ''' </summary>
        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.inv_PriceColumn)
        End Function

        ''' <summary>
        ''' Clearing through DBNull is the only way to empty a Decimal cell, because the inv_Price
        ''' setter accepts a Decimal only.
        ''' </summary>
        Public Sub Setinv_PriceNull()
            Me(Me.tableisvReservationWithoutPremium.inv_PriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.curr_NameColumn)
        End Function

        Public Sub Setcurr_NameNull()
            Me(Me.tableisvReservationWithoutPremium.curr_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.prog_NameColumn)
        End Function

        Public Sub Setprog_NameNull()
            Me(Me.tableisvReservationWithoutPremium.prog_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function IsProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.ProgramColumn)
        End Function

        Public Sub SetProgramNull()
            Me(Me.tableisvReservationWithoutPremium.ProgramColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the IndulasIdeje getter, which would otherwise throw on an empty departure
        ''' value of this Date column.
        ''' </summary>
        Public Function IsIndulasIdejeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.IndulasIdejeColumn)
        End Function

        Public Sub SetIndulasIdejeNull()
            Me(Me.tableisvReservationWithoutPremium.IndulasIdejeColumn) = System.Convert.DBNull
        End Sub

        Public Function IsValutaNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.ValutaColumn)
        End Function

        Public Sub SetValutaNull()
            Me(Me.tableisvReservationWithoutPremium.ValutaColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The three id columns are tested separately. A row may carry a media id while its office
        ''' or client id is null.
        ''' </summary>
        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_media_UniIdColumn)
        End Function

        Public Sub Setres_media_UniIdNull()
            Me(Me.tableisvReservationWithoutPremium.res_media_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_office_TechIdColumn)
        End Function

        Public Sub Setres_office_TechIdNull()
            Me(Me.tableisvReservationWithoutPremium.res_office_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.res_client_TechIdColumn)
        End Function

        Public Sub Setres_client_TechIdNull()
            Me(Me.tableisvReservationWithoutPremium.res_client_TechIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the Nev getter, which throws StrongTypingException on DBNull.
        ''' </summary>
        Public Function IsNevNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationWithoutPremium.NevColumn)
        End Function

        Public Sub SetNevNull()
            Me(Me.tableisvReservationWithoutPremium.NevColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Argument type for this row's change events, pairing the affected row with the DataRowAction.
    ''' DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class isvReservationWithoutPremiumRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Row the event refers to, fixed at construction and exposed read-only.
        ''' </summary>
        Private eventRow As isvReservationWithoutPremiumRow

        ''' <summary>
        ''' What happened to the row, for example DataRowAction.Add, Change or Delete, as passed in
        ''' by the code raising the event.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Stores both values as given, without any check, so a Nothing row is carried through
        ''' unchanged.
        ''' </summary>
        Public Sub New(ByVal row As isvReservationWithoutPremiumRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Read-only, so handlers cannot swap the row the event refers to.
        ''' </summary>
        Public ReadOnly Property Row() As isvReservationWithoutPremiumRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Read-only copy of the action passed to the constructor.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class isvInsuranceInvoiceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Events typed with isvInsuranceInvoiceRowChangeEventHandler. Subscribers attach with
        ''' AddHandler or Handles and receive the row and action through the event arguments.
        ''' </summary>
        Public Event isvInsuranceInvoiceRowChanged As isvInsuranceInvoiceRowChangeEventHandler

        Public Event isvInsuranceInvoiceRowDeleting As isvInsuranceInvoiceRowChangeEventHandler

        Public Event isvInsuranceInvoiceRowDeleted As isvInsuranceInvoiceRowChangeEventHandler

        Public Event isvInsuranceInvoiceRowChanging As isvInsuranceInvoiceRowChangeEventHandler

        ''' <summary>
        ''' Cached column objects, one per table column, filled by InitVars through name lookups. A
        ''' field stays Nothing if its name is absent from Columns.
        ''' </summary>
        Private columninsinv_UniId As DataColumn

        Private columninsinv_SysActive As DataColumn

        Private columninsinv_Name As DataColumn

        Private columninsinv_Postcode As DataColumn

        Private columninsinv_City As DataColumn

        Private columninsinv_Address As DataColumn

        Private columninsinv_country_UniId As DataColumn

        Private columninsinv_MakeOutDate As DataColumn

        Private columninsinv_FulfilmentDateFrom As DataColumn

        Private columninsinv_FulfilmentDateTo As DataColumn

        Private columninsinv_DeadlineDate As DataColumn

        Private columninsinv_PaymentDate As DataColumn

        Private columninsinv_StornoDate As DataColumn

        Private columninsinv_Printed As DataColumn

        Private columninsinv_PrintCount As DataColumn

        Private columninsinv_Storno As DataColumn

        Private columninsinv_Comment As DataColumn

        Private columninsinv_StornoNumber As DataColumn

        Private columninsinv_Number As DataColumn

        Private columninsinv_office_TechId As DataColumn

        Private columninsinv_user_TechId As DataColumn

        Private columninsinv_payment_UniId As DataColumn

        Private columninsinv_Price As DataColumn

        Private columninsinv_insco_TechId As DataColumn

        Private columninsinv_Paid As DataColumn

        Private columninsinv_curr_UniId As DataColumn

        ''' <summary>
        ''' The paymode columns sit in the same table as the insinv columns, so each invoice row
        ''' carries its payment-mode names alongside the invoice data.
        ''' </summary>
        Private columnpaymode_UniId As DataColumn

        Private columnpaymode_SysActive As DataColumn

        Private columnpaymode_NameHun As DataColumn

        Private columnpaymode_NameEng As DataColumn

        Private columnpaymode_NameGer As DataColumn

        Private columnpaymode_NameFr As DataColumn

        ''' <summary>
        ''' The remaining five columns come last in the column order, matching the last five slots
        ''' of the ItemArray built in AddisvInsuranceInvoiceRow.
        ''' </summary>
        Private columnPartner As DataColumn

        Private columnFizetesiHatarido As DataColumn

        Private columnFizetesiDatum As DataColumn

        Private columnkoveteles As DataColumn

        Private columnSzamlaszam As DataColumn

        ''' <summary>
        ''' Creates the table under the name isvInsuranceInvoice and builds its columns through
        ''' InitClass. DataSet.Tables lookups by that name find this table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("isvInsuranceInvoice")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table. That table must belong to a DataSet, because
        ''' table.DataSet is dereferenced without a check.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' DataSet's values. A table that merely inherited them keeps inheriting from whatever
            ' DataSet it joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects that both
            ' print en-US count as equal and nothing is copied.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, whatever
            ' their value.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Same as Rows.Count, and 0 for an empty table. Browsable(False) keeps it out of designer
        ''' property grids.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors expose the cached column objects to the typed row code in this
        ''' assembly. Each returns whatever InitVars stored, so it is Nothing if the lookup found no
        ''' column of that name.
        ''' </summary>
        Friend ReadOnly Property insinv_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinv_UniId
            End Get
        End Property

        Friend ReadOnly Property insinv_SysActiveColumn() As DataColumn
            Get
                Return Me.columninsinv_SysActive
            End Get
        End Property

        Friend ReadOnly Property insinv_NameColumn() As DataColumn
            Get
                Return Me.columninsinv_Name
            End Get
        End Property

        Friend ReadOnly Property insinv_PostcodeColumn() As DataColumn
            Get
                Return Me.columninsinv_Postcode
            End Get
        End Property

        Friend ReadOnly Property insinv_CityColumn() As DataColumn
            Get
                Return Me.columninsinv_City
            End Get
        End Property

        Friend ReadOnly Property insinv_AddressColumn() As DataColumn
            Get
                Return Me.columninsinv_Address
            End Get
        End Property

        Friend ReadOnly Property insinv_country_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinv_country_UniId
            End Get
        End Property

        Friend ReadOnly Property insinv_MakeOutDateColumn() As DataColumn
            Get
                Return Me.columninsinv_MakeOutDate
            End Get
        End Property

        Friend ReadOnly Property insinv_FulfilmentDateFromColumn() As DataColumn
            Get
                Return Me.columninsinv_FulfilmentDateFrom
            End Get
        End Property

        Friend ReadOnly Property insinv_FulfilmentDateToColumn() As DataColumn
            Get
                Return Me.columninsinv_FulfilmentDateTo
            End Get
        End Property

        Friend ReadOnly Property insinv_DeadlineDateColumn() As DataColumn
            Get
                Return Me.columninsinv_DeadlineDate
            End Get
        End Property

        Friend ReadOnly Property insinv_PaymentDateColumn() As DataColumn
            Get
                Return Me.columninsinv_PaymentDate
            End Get
        End Property

        Friend ReadOnly Property insinv_StornoDateColumn() As DataColumn
            Get
                Return Me.columninsinv_StornoDate
            End Get
        End Property

        Friend ReadOnly Property insinv_PrintedColumn() As DataColumn
            Get
                Return Me.columninsinv_Printed
            End Get
        End Property

        Friend ReadOnly Property insinv_PrintCountColumn() As DataColumn
            Get
                Return Me.columninsinv_PrintCount
            End Get
        End Property

        Friend ReadOnly Property insinv_StornoColumn() As DataColumn
            Get
                Return Me.columninsinv_Storno
            End Get
        End Property

        Friend ReadOnly Property insinv_CommentColumn() As DataColumn
            Get
                Return Me.columninsinv_Comment
            End Get
        End Property

        Friend ReadOnly Property insinv_StornoNumberColumn() As DataColumn
            Get
                Return Me.columninsinv_StornoNumber
            End Get
        End Property

        Friend ReadOnly Property insinv_NumberColumn() As DataColumn
            Get
                Return Me.columninsinv_Number
            End Get
        End Property

        Friend ReadOnly Property insinv_office_TechIdColumn() As DataColumn
            Get
                Return Me.columninsinv_office_TechId
            End Get
        End Property

        Friend ReadOnly Property insinv_user_TechIdColumn() As DataColumn
            Get
                Return Me.columninsinv_user_TechId
            End Get
        End Property

        Friend ReadOnly Property insinv_payment_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinv_payment_UniId
            End Get
        End Property

        ''' <summary>
        ''' insinv_Price sits at position 22 in the column order, which matches the insinv_Price
        ''' slot in the ItemArray built below.
        ''' </summary>
        Friend ReadOnly Property insinv_PriceColumn() As DataColumn
            Get
                Return Me.columninsinv_Price
            End Get
        End Property

        Friend ReadOnly Property insinv_insco_TechIdColumn() As DataColumn
            Get
                Return Me.columninsinv_insco_TechId
            End Get
        End Property

        Friend ReadOnly Property insinv_PaidColumn() As DataColumn
            Get
                Return Me.columninsinv_Paid
            End Get
        End Property

        Friend ReadOnly Property insinv_curr_UniIdColumn() As DataColumn
            Get
                Return Me.columninsinv_curr_UniId
            End Get
        End Property

        ''' <summary>
        ''' paymode_UniId is at position 26. The parameter-based add overload passes Nothing there,
        ''' so that column gets its default value.
        ''' </summary>
        Friend ReadOnly Property paymode_UniIdColumn() As DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property

        Friend ReadOnly Property paymode_SysActiveColumn() As DataColumn
            Get
                Return Me.columnpaymode_SysActive
            End Get
        End Property

        Friend ReadOnly Property paymode_NameHunColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property

        Friend ReadOnly Property paymode_NameEngColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameEng
            End Get
        End Property

        Friend ReadOnly Property paymode_NameGerColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameGer
            End Get
        End Property

        Friend ReadOnly Property paymode_NameFrColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameFr
            End Get
        End Property

        Friend ReadOnly Property PartnerColumn() As DataColumn
            Get
                Return Me.columnPartner
            End Get
        End Property

        Friend ReadOnly Property FizetesiHataridoColumn() As DataColumn
            Get
                Return Me.columnFizetesiHatarido
            End Get
        End Property

        Friend ReadOnly Property FizetesiDatumColumn() As DataColumn
            Get
                Return Me.columnFizetesiDatum
            End Get
        End Property

        Friend ReadOnly Property kovetelesColumn() As DataColumn
            Get
                Return Me.columnkoveteles
            End Get
        End Property

        Friend ReadOnly Property SzamlaszamColumn() As DataColumn
            Get
                Return Me.columnSzamlaszam
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position and casts the result. An index outside 0 to Count-1 throws from
        ''' Rows, and a row of another type would fail the cast.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvInsuranceInvoiceRow
            Get
                Return CType(Me.Rows(index), isvInsuranceInvoiceRow)
            End Get
        End Property

        ''' <summary>
        ''' The row should come from this table's NewRow. DataRowCollection.Add rejects a row that
        ''' belongs to another table or has already been added.
        ''' </summary>
        Public Overloads Sub AddisvInsuranceInvoiceRow(ByVal row As isvInsuranceInvoiceRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddisvInsuranceInvoiceRow( _
                    ByVal insinv_SysActive As Boolean, _
                    ByVal insinv_Name As String, _
                    ByVal insinv_Postcode As String, _
                    ByVal insinv_City As String, _
                    ByVal insinv_Address As String, _
                    ByVal insinv_country_UniId As Integer, _
                    ByVal insinv_MakeOutDate As Date, _
                    ByVal insinv_FulfilmentDateFrom As Date, _
                    ByVal insinv_FulfilmentDateTo As Date, _
                    ByVal insinv_DeadlineDate As Date, _
                    ByVal insinv_PaymentDate As Date, _
                    ByVal insinv_StornoDate As Date, _
                    ByVal insinv_Printed As Boolean, _
                    ByVal insinv_PrintCount As Integer, _
                    ByVal insinv_Storno As Boolean, _
                    ByVal insinv_Comment As String, _
                    ByVal insinv_StornoNumber As String, _
                    ByVal insinv_Number As String, _
                    ByVal insinv_office_TechId As Integer, _
                    ByVal insinv_user_TechId As Integer, _
                    ByVal insinv_payment_UniId As Integer, _
                    ByVal insinv_Price As Decimal, _
                    ByVal insinv_insco_TechId As Integer, _
                    ByVal insinv_Paid As Boolean, _
                    ByVal insinv_curr_UniId As Integer, _
                    ByVal paymode_SysActive As Boolean, _
                    ByVal paymode_NameHun As String, _
                    ByVal paymode_NameEng As String, _
                    ByVal paymode_NameGer As String, _
                    ByVal paymode_NameFr As String, _
                    ByVal Partner As String, _
                    ByVal FizetesiHatarido As Date, _
                    ByVal FizetesiDatum As Date, _
                    ByVal koveteles As Integer, _
                    ByVal Szamlaszam As String) As isvInsuranceInvoiceRow
            ' NewRow returns a detached row with this table's schema and column defaults. The
            ' CType assumes the table produces isvInsuranceInvoiceRow instances.
            Dim rowisvInsuranceInvoiceRow As isvInsuranceInvoiceRow = CType(Me.NewRow, isvInsuranceInvoiceRow)
            ' Values are placed purely by position, so this array must follow the column order
            ' exactly. Index 0 (insinv_UniId) and index 26 (paymode_UniId) get Nothing, which
            ' ItemArray treats as "use the column's default or auto-increment value". The other 35
            ' slots take the parameters in order, 37 values in all.
            rowisvInsuranceInvoiceRow.ItemArray = New Object() {Nothing, insinv_SysActive, insinv_Name, insinv_Postcode, insinv_City, insinv_Address, insinv_country_UniId, insinv_MakeOutDate, insinv_FulfilmentDateFrom, insinv_FulfilmentDateTo, insinv_DeadlineDate, insinv_PaymentDate, insinv_StornoDate, insinv_Printed, insinv_PrintCount, insinv_Storno, insinv_Comment, insinv_StornoNumber, insinv_Number, insinv_office_TechId, insinv_user_TechId, insinv_payment_UniId, insinv_Price, insinv_insco_TechId, insinv_Paid, insinv_curr_UniId, Nothing, paymode_SysActive, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr, Partner, FizetesiHatarido, FizetesiDatum, koveteles, Szamlaszam}
            ' Constraints such as unique keys are checked on Add, so a duplicate key throws here
            ' and leaves the row detached.
            Me.Rows.Add(rowisvInsuranceInvoiceRow)
            ' The returned row lets the caller read the values filled in for the two Nothing
            ' slots.
            Return rowisvInsuranceInvoiceRow
        End Function

        ''' <summary>
        ''' Allows For Each directly over the table. Items come through as Object and are cast to
        ''' isvInsuranceInvoiceRow by the caller.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance and copies the schema. InitVars then
        ''' points the cached fields at the clone's own column objects, so its typed accessors do
        ''' not refer to another table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As isvInsuranceInvoiceDataTable = CType(MyBase.Clone, isvInsuranceInvoiceDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base methods such as Clone and Copy create an isvInsuranceInvoiceDataTable instead
        ''' of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New isvInsuranceInvoiceDataTable()
        End Function

        ''' <summary>
        ''' Binds each cached field to a column by exact name. This must run whenever the column set
        ''' is rebuilt, and renaming a column without updating its string here leaves that field
        ''' Nothing.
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
            Me.columninsinv_Paid = MyBase.Columns("insinv_Paid")
            Me.columninsinv_curr_UniId = MyBase.Columns("insinv_curr_UniId")
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_SysActive = MyBase.Columns("paymode_SysActive")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
            Me.columnpaymode_NameEng = MyBase.Columns("paymode_NameEng")
            Me.columnpaymode_NameGer = MyBase.Columns("paymode_NameGer")
            Me.columnpaymode_NameFr = MyBase.Columns("paymode_NameFr")
            Me.columnPartner = MyBase.Columns("Partner")
            Me.columnFizetesiHatarido = MyBase.Columns("FizetesiHatarido")
            Me.columnFizetesiDatum = MyBase.Columns("FizetesiDatum")
            Me.columnkoveteles = MyBase.Columns("koveteles")
            ' The assignments follow the column order used by the ItemArray in
            ' AddisvInsuranceInvoiceRow, ending with Szamlaszam at index 36.
            Me.columnSzamlaszam = MyBase.Columns("Szamlaszam")
        End Sub
    End Class
End Class
