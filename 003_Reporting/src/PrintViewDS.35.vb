' Typed ADO.NET data access for a printed report: strongly typed row accessors over the isvBSP
' table, an event-argument class for its row changes, and a typed isvBrokerage table with its row
' class. isvBrokerageDataTable builds its columns in InitClass and keeps each DataColumn in a
' private field. Its Friend column properties expose those fields, and isvBrokerageRow reads and
' writes cells through them. Every typed row is created by the NewRowFromBuilder override, which
' is what lets the indexer, NewisvBrokerageRow and the event overrides cast plain DataRow objects
' to the typed row. After Clone, InitVars must rebind the column fields to the clone's own
' columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class PrintViewDS
    Inherits DataSet

    Partial Public Class isvBSPRow
        Inherits DataRow

        ''' <summary>
        ''' Reads the cell through the column object held by the row's isvBSP table. A DBNull cell
        ''' cannot be converted to Decimal, so CType throws InvalidCastException, which is rethrown
        ''' as StrongTypingException with the original as inner exception. Check
        ''' Isft_RegistrationFeeNull first when the column may be empty. The setter takes a Decimal,
        ''' so passing Nothing stores 0, not DBNull; use Setft_RegistrationFeeNull to clear the
        ''' cell.
        ''' </summary>
        Public Property ft_RegistrationFee() As Decimal
            Get
                ' Only InvalidCastException is translated here; any other exception raised by the
                ' row indexer passes through unchanged.
                Try
                    Return CType(Me(Me.tableisvBSP.ft_RegistrationFeeColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The write goes through the DataRow indexer, so the table's RowChanging and
                ' RowChanged handling runs, and the row's change tracking records it like any
                ' other edit.
                Me(Me.tableisvBSP.ft_RegistrationFeeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same read and write contract as ft_RegistrationFee: a DBNull cell throws
        ''' StrongTypingException, and Isft_Discount2Null / Setft_Discount2Null are the null-aware
        ''' pair.
        ''' </summary>
        Public Property ft_Discount2() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvBSP.ft_Discount2Column), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvBSP.ft_Discount2Column) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for ft_TAXExtra; read Isft_TAXExtraNull before the getter when the column
        ''' may be empty.
        ''' </summary>
        Public Property ft_TAXExtra() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvBSP.ft_TAXExtraColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvBSP.ft_TAXExtraColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' String column, but a DBNull cell still does not become an empty string. VB's conversion
        ''' from DBNull to String raises InvalidCastException, so the getter throws
        ''' StrongTypingException just as the Decimal getters do.
        ''' </summary>
        Public Property ft_PositionNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBSP.ft_PositionNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvBSP.ft_PositionNumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same string pattern as ft_PositionNumber; Issupp_NumberNull is the way to test for an
        ''' empty cell without catching an exception.
        ''' </summary>
        Public Property supp_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBSP.supp_NumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvBSP.supp_NumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Each Is…Null / Set…Null pair below follows one rule. The check asks the row whether the
        ''' column's current value is DBNull, and the Set writes DBNull into it. Typed getters throw
        ''' on DBNull, so these pairs are the only non-throwing way to test or clear a column.
        ''' </summary>
        Public Function Isbsp_bsptranstype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_bsptranstype_UniIdColumn)
        End Function

        ''' <summary>
        ''' System.Convert.DBNull is DBNull.Value. After this call, the typed getter for the same
        ''' column throws StrongTypingException until a real value is assigned again.
        ''' </summary>
        Public Sub Setbsp_bsptranstype_UniIdNull()
            Me(Me.tableisvBSP.bsp_bsptranstype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_IATACodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_IATACodeColumn)
        End Function

        Public Sub Setbsp_IATACodeNull()
            Me(Me.tableisvBSP.bsp_IATACodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_PriceGrossColumn)
        End Function

        Public Sub Setbsp_PriceGrossNull()
            Me(Me.tableisvBSP.bsp_PriceGrossColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_AirLineCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_AirLineCodeColumn)
        End Function

        Public Sub Setbsp_AirLineCodeNull()
            Me(Me.tableisvBSP.bsp_AirLineCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_QUALARAPriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_QUALARAPriceGrossColumn)
        End Function

        Public Sub Setbsp_QUALARAPriceGrossNull()
            Me(Me.tableisvBSP.bsp_QUALARAPriceGrossColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_TaxNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_TaxColumn)
        End Function

        Public Sub Setbsp_TaxNull()
            Me(Me.tableisvBSP.bsp_TaxColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_CommissionNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_CommissionColumn)
        End Function

        Public Sub Setbsp_CommissionNull()
            Me(Me.tableisvBSP.bsp_CommissionColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_CommissionRateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_CommissionRateColumn)
        End Function

        Public Sub Setbsp_CommissionRateNull()
            Me(Me.tableisvBSP.bsp_CommissionRateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_QUALARANull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_QUALARAColumn)
        End Function

        Public Sub Setbsp_QUALARANull()
            Me(Me.tableisvBSP.bsp_QUALARAColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' From here on, the ft_ columns get the same pair. For example, after Setft_PriceNull,
        ''' Isft_PriceNull returns True, and any typed read of ft_Price fails.
        ''' </summary>
        Public Function Isft_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.ft_PriceColumn)
        End Function

        Public Sub Setft_PriceNull()
            Me(Me.tableisvBSP.ft_PriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.ft_DiscountColumn)
        End Function

        Public Sub Setft_DiscountNull()
            Me(Me.tableisvBSP.ft_DiscountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_DiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.ft_DiscountPercentColumn)
        End Function

        Public Sub Setft_DiscountPercentNull()
            Me(Me.tableisvBSP.ft_DiscountPercentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_TAXNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.ft_TAXColumn)
        End Function

        Public Sub Setft_TAXNull()
            Me(Me.tableisvBSP.ft_TAXColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.inv_NumberColumn)
        End Function

        Public Sub Setinv_NumberNull()
            Me(Me.tableisvBSP.inv_NumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.inv_PaymentDateColumn)
        End Function

        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableisvBSP.inv_PaymentDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_CancelationPenaltyNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_CancelationPenaltyColumn)
        End Function

        Public Sub Setbsp_CancelationPenaltyNull()
            Me(Me.tableisvBSP.bsp_CancelationPenaltyColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Pairs keep the column names exactly as the table defines them; the method name is
        ''' "Is"/"Set" + column name + "Null".
        ''' </summary>
        Public Function IsRepjegyszamNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.RepjegyszamColumn)
        End Function

        Public Sub SetRepjegyszamNull()
            Me(Me.tableisvBSP.RepjegyszamColumn) = System.Convert.DBNull
        End Sub

        Public Function IsKiallitasDatumaNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.KiallitasDatumaColumn)
        End Function

        Public Sub SetKiallitasDatumaNull()
            Me(Me.tableisvBSP.KiallitasDatumaColumn) = System.Convert.DBNull
        End Sub

        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.office_NameColumn)
        End Function

        Public Sub Setoffice_NameNull()
            Me(Me.tableisvBSP.office_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_FlightTicketNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_FlightTicketNumberColumn)
        End Function

        Public Sub Setbsp_FlightTicketNumberNull()
            Me(Me.tableisvBSP.bsp_FlightTicketNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_MakeoutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_MakeoutDateColumn)
        End Function

        Public Sub Setbsp_MakeoutDateNull()
            Me(Me.tableisvBSP.bsp_MakeoutDateColumn) = System.Convert.DBNull
        End Sub

        Public Function IsIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.IrodaColumn)
        End Function

        Public Sub SetIrodaNull()
            Me(Me.tableisvBSP.IrodaColumn) = System.Convert.DBNull
        End Sub

        Public Function Isbsp_MonthNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.bsp_MonthColumn)
        End Function

        Public Sub Setbsp_MonthNull()
            Me(Me.tableisvBSP.bsp_MonthColumn) = System.Convert.DBNull
        End Sub

        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.office_PCCColumn)
        End Function

        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvBSP.office_PCCColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' These last pairs pair up with the typed properties at the top of this class, so every
        ''' property defined there has a matching null test and null setter.
        ''' </summary>
        Public Function Isft_RegistrationFeeNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.ft_RegistrationFeeColumn)
        End Function

        Public Sub Setft_RegistrationFeeNull()
            Me(Me.tableisvBSP.ft_RegistrationFeeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_Discount2Null() As Boolean
            Return Me.IsNull(Me.tableisvBSP.ft_Discount2Column)
        End Function

        Public Sub Setft_Discount2Null()
            Me(Me.tableisvBSP.ft_Discount2Column) = System.Convert.DBNull
        End Sub

        Public Function Isft_TAXExtraNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.ft_TAXExtraColumn)
        End Function

        Public Sub Setft_TAXExtraNull()
            Me(Me.tableisvBSP.ft_TAXExtraColumn) = System.Convert.DBNull
        End Sub

        Public Function Isft_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.ft_PositionNumberColumn)
        End Function

        Public Sub Setft_PositionNumberNull()
            Me(Me.tableisvBSP.ft_PositionNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Final pair for supp_Number. Clearing it makes the supp_Number getter throw until a value
        ''' is set again.
        ''' </summary>
        Public Function Issupp_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBSP.supp_NumberColumn)
        End Function

        Public Sub Setsupp_NumberNull()
            Me(Me.tableisvBSP.supp_NumberColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for isvBSP row changes. They carry the affected row and the DataRowAction,
    ''' and both are fixed at construction with no setters. DebuggerStepThrough makes the debugger
    ''' step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
Public Class isvBSPRowChangeEvent
        Inherits EventArgs

        Private eventRow As isvBSPRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as given. There is no null check, so Row returns
        ''' whatever the raiser passed.
        ''' </summary>
        Public Sub New(ByVal row As isvBSPRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As isvBSPRow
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
    ''' Typed table named "isvBrokerage" with a fixed set of columns, a typed indexer and typed add,
    ''' new and remove helpers. It re-raises each base row event as a typed event carrying
    ''' isvBrokerageRow.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
Public Class isvBrokerageDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The four typed events are raised from the OnRow… overrides below, each after the base
        ''' call. Handlers on the plain DataTable events (RowChanging and so on) therefore run
        ''' before handlers on these events.
        ''' </summary>
        Public Event isvBrokerageRowChanging As isvBrokerageRowChangeEventHandler

        Public Event isvBrokerageRowDeleted As isvBrokerageRowChangeEventHandler

        Public Event isvBrokerageRowDeleting As isvBrokerageRowChangeEventHandler

        Public Event isvBrokerageRowChanged As isvBrokerageRowChangeEventHandler

        ''' <summary>
        ''' Column references shared with isvBrokerageRow through the Friend properties. InitClass
        ''' sets them when the table is built with the parameterless constructor, and InitVars sets
        ''' them after Clone. Until one of them runs, the fields are Nothing and typed row access
        ''' fails.
        ''' </summary>
        Private columnres_TechId As DataColumn

        Private columnres_Number As DataColumn

        Private columnres_DateFrom As DataColumn

        Private columnres_DateTo As DataColumn

        Private columnres_Brokerage As DataColumn

        Private columnres_Price As DataColumn

        Private columnres_client_TechId_Sales As DataColumn

        Private columnres_client_TechId_TourOperator As DataColumn

        Private columnres_Discount As DataColumn

        Private columnres_office_TechId As DataColumn

        Private columnErtekesito As DataColumn

        Private columnSzervezo As DataColumn

        Private columnSzervezoId As DataColumn

        Private columnprog_UniId As DataColumn

        Private columnprog_name As DataColumn

        Private columncurr_UniId As DataColumn

        Private columncurr_Name As DataColumn

        Private columnUgynok_Bizomanyos As DataColumn

        ''' <summary>
        ''' Creates the table under the fixed name "isvBrokerage" and builds all columns at once, so
        ''' rows can be added right away.
        ''' </summary>
        Friend Sub New()
            MyBase.New("isvBrokerage")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns; the column
        ''' fields stay Nothing until InitVars runs against a populated Columns collection.
        ''' table.DataSet must not be Nothing, because it is dereferenced in each comparison.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet. Where they match, this table keeps inheriting the value from
            ' whichever DataSet it joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString name, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, since they
            ' are not inherited from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Hidden from designer property grids. Equals Rows.Count, which still includes rows marked
        ''' Deleted until their changes are accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The Friend column properties below only return the cached fields; isvBrokerageRow uses
        ''' them instead of looking columns up by name on each access.
        ''' </summary>
        Friend ReadOnly Property res_TechIdColumn() As DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property

        Friend ReadOnly Property res_NumberColumn() As DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property

        Friend ReadOnly Property res_DateFromColumn() As DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property

        Friend ReadOnly Property res_DateToColumn() As DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property

        Friend ReadOnly Property res_BrokerageColumn() As DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property

        Friend ReadOnly Property res_PriceColumn() As DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property

        Friend ReadOnly Property res_client_TechId_SalesColumn() As DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property

        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property

        Friend ReadOnly Property res_DiscountColumn() As DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property

        Friend ReadOnly Property res_office_TechIdColumn() As DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property

        Friend ReadOnly Property ErtekesitoColumn() As DataColumn
            Get
                Return Me.columnErtekesito
            End Get
        End Property

        Friend ReadOnly Property SzervezoColumn() As DataColumn
            Get
                Return Me.columnSzervezo
            End Get
        End Property

        Friend ReadOnly Property SzervezoIdColumn() As DataColumn
            Get
                Return Me.columnSzervezoId
            End Get
        End Property

        Friend ReadOnly Property prog_UniIdColumn() As DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property

        Friend ReadOnly Property prog_nameColumn() As DataColumn
            Get
                Return Me.columnprog_name
            End Get
        End Property

        Friend ReadOnly Property curr_UniIdColumn() As DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property

        Friend ReadOnly Property curr_NameColumn() As DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        Friend ReadOnly Property Ugynok_BizomanyosColumn() As DataColumn
            Get
                Return Me.columnUgynok_Bizomanyos
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer by position. An index outside 0 to Count - 1 throws from Rows. The cast
        ''' cannot fail, because NewRowFromBuilder makes every row an isvBrokerageRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvBrokerageRow
            Get
                Return CType(Me.Rows(index), isvBrokerageRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row made by NewisvBrokerageRow. Rows.Add throws if the row already belongs to a
        ''' table, and NoNullAllowedException is raised if SzervezoId, prog_UniId or curr_UniId is
        ''' still DBNull.
        ''' </summary>
        Public Overloads Sub AddisvBrokerageRow(ByVal row As isvBrokerageRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. The three columns that forbid DBNull take
        ''' Integer parameters here, so they always receive a value. For example, passing 0 for
        ''' curr_UniId stores 0, not DBNull.
        ''' </summary>
        Public Overloads Function AddisvBrokerageRow(ByVal res_TechId As Integer, ByVal res_Number As String, ByVal res_DateFrom As Date, ByVal res_DateTo As Date, ByVal res_Brokerage As Decimal, ByVal res_Price As Decimal, ByVal res_client_TechId_Sales As Integer, ByVal res_client_TechId_TourOperator As Integer, ByVal res_Discount As Decimal, ByVal res_office_TechId As Integer, ByVal Ertekesito As String, ByVal Szervezo As String, ByVal SzervezoId As Integer, ByVal prog_UniId As Integer, ByVal prog_name As String, ByVal curr_UniId As Integer, ByVal curr_Name As String, ByVal Ugynok_Bizomanyos As String) As isvBrokerageRow
            Dim rowisvBrokerageRow As isvBrokerageRow = CType(Me.NewRow, isvBrokerageRow)
            ' ItemArray is positional, so this array must list values in exactly the column order
            ' set up in InitClass. For instance, res_TechId goes into column 0 and
            ' Ugynok_Bizomanyos into column 17. Reordering either side silently shifts values into
            ' the wrong columns, or fails on a type conversion.
            rowisvBrokerageRow.ItemArray = New Object() {res_TechId, res_Number, res_DateFrom, res_DateTo, res_Brokerage, res_Price, res_client_TechId_Sales, res_client_TechId_TourOperator, res_Discount, res_office_TechId, Ertekesito, Szervezo, SzervezoId, prog_UniId, prog_name, curr_UniId, curr_Name, Ugynok_Bizomanyos}
            Me.Rows.Add(rowisvBrokerageRow)
            Return rowisvBrokerageRow
        End Function

        ''' <summary>
        ''' Enumerates Rows, so For Each yields DataRow objects that are all isvBrokerageRow and can
        ''' be cast to it.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance. The
        ''' cached column fields on that instance must then be pointed at the clone's own columns,
        ''' or the clone's typed rows would read and write through this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As isvBrokerageDataTable = CType(MyBase.Clone, isvBrokerageDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this whenever it needs a fresh table of the same kind, for example
        ''' in Clone. It is why the cast in Clone yields an isvBrokerageDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New isvBrokerageDataTable
        End Function

        ''' <summary>
        ''' Rebinds every column field by name. The DataColumnCollection string indexer returns
        ''' Nothing for an absent name, so a renamed or missing column leaves its field Nothing
        ''' instead of failing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnres_TechId = Me.Columns("res_TechId")
            Me.columnres_Number = Me.Columns("res_Number")
            Me.columnres_DateFrom = Me.Columns("res_DateFrom")
            Me.columnres_DateTo = Me.Columns("res_DateTo")
            Me.columnres_Brokerage = Me.Columns("res_Brokerage")
            Me.columnres_Price = Me.Columns("res_Price")
            Me.columnres_client_TechId_Sales = Me.Columns("res_client_TechId_Sales")
            Me.columnres_client_TechId_TourOperator = Me.Columns("res_client_TechId_TourOperator")
            Me.columnres_Discount = Me.Columns("res_Discount")
            Me.columnres_office_TechId = Me.Columns("res_office_TechId")
            Me.columnErtekesito = Me.Columns("Ertekesito")
            Me.columnSzervezo = Me.Columns("Szervezo")
            Me.columnSzervezoId = Me.Columns("SzervezoId")
            Me.columnprog_UniId = Me.Columns("prog_UniId")
            Me.columnprog_name = Me.Columns("prog_name")
            Me.columncurr_UniId = Me.Columns("curr_UniId")
            Me.columncurr_Name = Me.Columns("curr_Name")
            Me.columnUgynok_Bizomanyos = Me.Columns("Ugynok_Bizomanyos")
        End Sub

        ''' <summary>
        ''' Creates the 18 columns in a fixed order, which defines the ItemArray positions used in
        ''' AddisvBrokerageRow. All are plain element columns with no expression.
        ''' </summary>
        Private Sub InitClass()
            Me.columnres_TechId = New DataColumn("res_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_TechId)
            Me.columnres_Number = New DataColumn("res_Number", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Number)
            Me.columnres_DateFrom = New DataColumn("res_DateFrom", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New DataColumn("res_DateTo", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_DateTo)
            Me.columnres_Brokerage = New DataColumn("res_Brokerage", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Brokerage)
            Me.columnres_Price = New DataColumn("res_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Price)
            Me.columnres_client_TechId_Sales = New DataColumn("res_client_TechId_Sales", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_client_TechId_Sales)
            Me.columnres_client_TechId_TourOperator = New DataColumn("res_client_TechId_TourOperator", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_client_TechId_TourOperator)
            Me.columnres_Discount = New DataColumn("res_Discount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Discount)
            Me.columnres_office_TechId = New DataColumn("res_office_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_office_TechId)
            Me.columnErtekesito = New DataColumn("Ertekesito", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnErtekesito)
            Me.columnSzervezo = New DataColumn("Szervezo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSzervezo)
            Me.columnSzervezoId = New DataColumn("SzervezoId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSzervezoId)
            Me.columnprog_UniId = New DataColumn("prog_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprog_UniId)
            Me.columnprog_name = New DataColumn("prog_name", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprog_name)
            Me.columncurr_UniId = New DataColumn("curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New DataColumn("curr_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncurr_Name)
            Me.columnUgynok_Bizomanyos = New DataColumn("Ugynok_Bizomanyos", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUgynok_Bizomanyos)
            ' These three columns reject DBNull. A row from NewisvBrokerageRow starts with DBNull
            ' in them, so it cannot be added until each is set.
            Me.columnSzervezoId.AllowDBNull = False
            Me.columnprog_UniId.AllowDBNull = False
            Me.columncurr_UniId.AllowDBNull = False
            ' Ugynok_Bizomanyos is marked read-only, so it cannot be freely edited through the row
            ' indexer once the row is in the table.
            Me.columnUgynok_Bizomanyos.ReadOnly = True
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not in Rows until
        ''' AddisvBrokerageRow(row) is called.
        ''' </summary>
        Public Function NewisvBrokerageRow() As isvBrokerageRow
            Return CType(Me.NewRow, isvBrokerageRow)
        End Function

        ''' <summary>
        ''' Every row this table creates, through NewRow, loading or cloning, comes from here, which
        ''' keeps the casts to isvBrokerageRow elsewhere in this class valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New isvBrokerageRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when allocating row
        ''' arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(isvBrokerageRow)
        End Function

        ''' <summary>
        ''' Base handling runs first, then the typed event is raised with the same row and action
        ''' wrapped in isvBrokerageRowChangeEvent.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvBrokerageRowChanged(Me, New isvBrokerageRowChangeEvent(CType(e.Row, isvBrokerageRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for the changing notification. An exception thrown by a typed handler
        ''' propagates out of the edit, just as one from the base event would.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvBrokerageRowChanging(Me, New isvBrokerageRowChangeEvent(CType(e.Row, isvBrokerageRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion; the row object is still passed, though its current values can no
        ''' longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvBrokerageRowDeleted(Me, New isvBrokerageRowChangeEvent(CType(e.Row, isvBrokerageRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers can still read its current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvBrokerageRowDeleting(Me, New isvBrokerageRowChangeEvent(CType(e.Row, isvBrokerageRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row from the collection outright rather than leaving it marked
        ''' Deleted, so no pending deletion remains for later change processing.
        ''' </summary>
        Public Sub RemoveisvBrokerageRow(ByVal row As isvBrokerageRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class isvBrokerageRow
        Inherits DataRow

        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor so the properties can
        ''' reach its column fields without casting on each access.
        ''' </summary>
        Private tableisvBrokerage As isvBrokerageDataTable

        ''' <summary>
        ''' Only NewRowFromBuilder in isvBrokerageDataTable calls this, so Me.Table is always an
        ''' isvBrokerageDataTable and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvBrokerage = CType(Me.Table, isvBrokerageDataTable)
        End Sub

        ''' <summary>
        ''' Reads through the cached res_TechId column. DBNull is allowed in this column, and a
        ''' DBNull cell makes the getter throw StrongTypingException.
        ''' </summary>
        Public Property res_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBrokerage.res_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvBrokerage.res_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' String column that accepts DBNull. A DBNull cell throws StrongTypingException rather
        ''' than returning an empty string or Nothing.
        ''' </summary>
        Public Property res_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBrokerage.res_NumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvBrokerage.res_NumberColumn) = Value
            End Set
        End Property
    End Class

End Class
